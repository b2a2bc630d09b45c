Imports System.IO

Public Class SettingsForm
    ''' <summary>
    ''' Set while a drag is in progress; the MouseMove handlers only move the form while it is True,
    ''' and the MouseUp handlers clear it.
    ''' </summary>
    Dim mover As Boolean
    Dim s As String
    ''' <summary>
    ''' Cursor position inside the pressed control at MouseDown, kept so each move shifts the form
    ''' by how far the cursor has travelled since the press.
    ''' </summary>
    Dim offsetY, offsetX As Integer
    ''' <summary>
    ''' Holds the chosen picture path until the account Apply button copies it into My.Settings, so
    ''' a browse that is never applied does not change the saved setting.
    ''' </summary>
    Dim ProfilePic As String = My.Settings.ProfilePic
    ''' <summary>
    ''' Passes state between Button7_Click and SetPassword: "Password change Theme no change" tells
    ''' SetPassword to report the change in a message box, "Fail" tells the caller to stop, and
    ''' "Success" lets the theme change go ahead.
    ''' </summary>
    Dim Reason As String
    ''' <summary>
    ''' Never placed on the form; MessageTransposition sets it to Checked before each test, so the
    ''' XOR branch is the one that runs.
    ''' </summary>
    Dim ChkXOR As New CheckBox

#Region "Locator[U Drag]"

    'Form Locator (Weird idk why)
    Private Sub Panel1_MouseDown(sender As Object, e As MouseEventArgs) Handles _
        Panel1.MouseDown

        ' e.X and e.Y are relative to whichever control raised the event, so the offset belongs to
        ' that control; because the form then moves with the cursor, the cursor keeps the same
        ' position over that control.
        mover = True
        offsetX = e.X
        offsetY = e.Y

    End Sub

    Private Sub Panel1_MouseMove(sender As Object, e As MouseEventArgs) Handles _
        Panel1.MouseMove

        ' Worked example: pressed at (10, 5), then the cursor moves to (14, 5) in the same
        ' control, so Left grows by 4 and Top stays the same, which puts the cursor back at (10,
        ' 5) within the control.
        If mover Then
            Me.Top = Me.Top + e.Y - offsetY
            Me.Left = Me.Left + e.X - offsetX
        End If

    End Sub

    Private Sub Panel1_MouseUp(sender As Object, e As MouseEventArgs) Handles _
        Panel1.MouseUp

        mover = False

    End Sub


    Private Sub Label1_MouseDown(sender As Object, e As MouseEventArgs) Handles _
        Label1.MouseDown

        ' Label1, PictureBox1 and Panel5 route into the Panel1 handlers, so pressing on any of
        ' them drags the form and they all share the same mover and offset fields.
        Call Panel1_MouseDown(sender, e)

    End Sub

    Private Sub Label1_MouseMove(sender As Object, e As MouseEventArgs) Handles _
        Label1.MouseMove

        Call Panel1_MouseMove(sender, e)

    End Sub

    Private Sub Label1_MouseUp(sender As Object, e As MouseEventArgs) Handles _
        Label1.MouseUp

        Call Panel1_MouseUp(sender, e)

    End Sub


    Private Sub PictureBox1_MouseDown(sender As Object, e As MouseEventArgs) Handles _
        PictureBox1.MouseDown

        Call Panel1_MouseDown(sender, e)

    End Sub

    Private Sub PictureBox1_MouseMove(sender As Object, e As MouseEventArgs) Handles _
        PictureBox1.MouseMove

        Call Panel1_MouseMove(sender, e)

    End Sub


    Private Sub Panel5_MouseDown(sender As Object, e As MouseEventArgs) Handles _
        Panel5.MouseDown

        Call Panel1_MouseDown(sender, e)

    End Sub

    Private Sub Panel5_MouseMove(sender As Object, e As MouseEventArgs) Handles _
        Panel5.MouseMove

        Call Panel1_MouseMove(sender, e)

    End Sub

    Private Sub Panel5_MouseUp(sender As Object, e As MouseEventArgs) Handles _
        Panel5.MouseUp

        Call Panel1_MouseUp(sender, e)

    End Sub

#End Region
    'Increase Performance and reduce flicker rate
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            ' The class style is applied when the window handle is created, so changing it at any
            ' later point would have no effect on an existing window.
            Dim cp As CreateParams = MyBase.CreateParams
            cp.ClassStyle = cp.ClassStyle Or &H30000
            Return cp
        End Get
    End Property

    Private Sub AutoFocus_Tick(sender As Object, e As EventArgs) Handles AutoFocus.Tick ' Factory reset , Autofocus to textbox
        ' Starting and then stopping leaves the timer disabled, so the focus move to TextBox1
        ' happens once per time the timer is enabled.
        AutoFocus.Start()
        AutoFocus.Stop()
        Me.Focus()
        TextBox1.Focus()
    End Sub

    Private Sub AnimationEffectIn_Tick(sender As Object, e As EventArgs) Handles AnimationEffectIn.Tick
        ' Each tick adds 0.1, so a fade from 0 reaches 1 after ten ticks, and then the timer turns
        ' itself off.
        Me.Opacity += 0.1
        If Me.Opacity >= 1 Then
            AnimationEffectIn.Enabled = False
        End If
    End Sub

    Private Sub SettingsApp_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Form1 is shown again at opacity 0 with its own fade-in timer enabled, so it reappears
        ' with the same fade this form uses.
        Form1.Show()
        Form1.BringToFront()
        Form1.Opacity = 0
        Form1.AnimationEffectIn.Enabled = True
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Each of the four page buttons shows one panel and hides the other three, and it disables
        ' itself so the page already open cannot be chosen again.
        Panel3.Hide()
        Panel4.Show()
        Panel7.Hide()
        Panel8.Hide()
        Button2.Enabled = True
        Button3.Enabled = False
        Button8.Enabled = True
        Button9.Enabled = True
        ComboBox1.Focus()
        Label4.Text = "Application Settings"
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Panel3.Show()
        Panel4.Hide()
        Panel7.Hide()
        Panel8.Hide()
        Button2.Enabled = False
        Button3.Enabled = True
        Button8.Enabled = True
        Button9.Enabled = True
        TextBox1.Focus()
        Label4.Text = "Account Settings"
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click ' Backup
        Panel3.Hide()
        Panel4.Hide()
        Panel7.Show()
        Panel8.Hide()
        Button2.Enabled = True
        Button3.Enabled = True
        Button8.Enabled = False
        Button9.Enabled = True
        Label4.Text = "Backup Program Settings"
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click ' Restore
        Panel3.Hide()
        Panel4.Hide()
        Panel7.Hide()
        Panel8.Show()
        Button2.Enabled = True
        Button3.Enabled = True
        Button8.Enabled = True
        Button9.Enabled = False
        Label4.Text = "Restore Program Settings"
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click 'Browser Btn profil pic
        Call PictureBox2_Click(sender, e)
    End Sub

    Private Sub SettingsApp_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextBox1.Text = My.Settings.UserName
        TextBox2.Text = My.Settings.NickName
        PictureBox2.ImageLocation = My.Settings.ProfilePic
        Label14.Text = My.Settings.RestoreDate
        Label15.Text = My.Settings.BackupDate
        ' An empty stored theme is shown as "Default", the same value the factory reset writes.
        If My.Settings.Theme = "" Or My.Settings.Theme = "Default" Then
            ComboBox1.SelectedItem = "Default"
        Else
            ComboBox1.SelectedItem = My.Settings.Theme
        End If
        ' The group and the checkbox are set to agree here because CheckBox1_CheckedChanged flips
        ' the group from its own current state and does not read Checked.
        If My.Settings.Password = "" Then
            GroupBox1.Enabled = False
            CheckBox1.Checked = False
        Else
            CheckBox1.Checked = True
            GroupBox1.Enabled = True
            TextBox3.Text = My.Settings.Password
        End If
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click ' Apply Button Account setting
        ' In VB a string compared with Nothing also matches "", so empty boxes are caught here and
        ' nothing is written to the settings.
        If TextBox1.Text = Nothing Or TextBox2.Text = Nothing Then
            MsgBox("Please fill on the boxes above!", vbInformation)
            TextBox1.Focus()
        Else
            My.Settings.UserName = TextBox1.Text ' Apply the setting!!
            My.Settings.NickName = TextBox2.Text
            ' Copies the picture held in the field, which is either the picture loaded at startup
            ' or one chosen with the picker since then.
            My.Settings.ProfilePic = ProfilePic
            Form1.Label9.Text = My.Settings.UserName ' Change form1 Account!
            Form1.Label8.Text = My.Settings.NickName
            Form1.PictureBox2.ImageLocation = My.Settings.ProfilePic
            Form1.PictureBox3.ImageLocation = My.Settings.ProfilePic
            MsgBox("Settings Applied!", vbInformation)
        End If
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim result As DialogResult = MessageBox.Show("Are you sure you want to reset user settings?" & vbCrLf & "This will relaunch the app with factory reset!", "Reset?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If result = DialogResult.Yes Then
            ' Every stored value goes back to its starting state, and the two date labels get the
            ' same text the form shows before any backup or restore.
            My.Settings.Cash = 0
            My.Settings.Goal = 0
            My.Settings.InitialGoal = 0
            My.Settings.InitialCash = 0
            My.Settings.GoalReason = ""
            My.Settings.NickName = ""
            My.Settings.UserName = ""
            My.Settings.LastTransaction = ""
            My.Settings.ProfilePic = ""
            My.Settings.Theme = "Default"
            My.Settings.Password = ""
            My.Settings.BackupDate = "Not yet available"
            My.Settings.RestoreDate = "Not yet available"

            ' The lists are emptied first, so each writer below opens its file with append set to
            ' False and writes no lines, leaving the three transaction files empty.
            Form1.ListBox1.Items.Clear()
            Form1.ListBox2.Items.Clear()
            Form1.ListBox3.Items.Clear()
            Try
                My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.CurrentDirectory & "\Data")
                Using writer As New StreamWriter(My.Computer.FileSystem.CurrentDirectory & "\Data\CashInTransaction.ini", False)
                    For Each itm As String In Form1.ListBox1.Items
                        writer.WriteLine(itm)
                    Next
                End Using
                Using writer As New StreamWriter(My.Computer.FileSystem.CurrentDirectory & "\Data\CashOutTransaction.ini", False)
                    For Each itm As String In Form1.ListBox2.Items
                        writer.WriteLine(itm)
                    Next
                End Using
                Using writer As New StreamWriter(My.Computer.FileSystem.CurrentDirectory & "\Data\LogTransaction.ini", False)
                    For Each itm As String In Form1.ListBox3.Items
                        writer.WriteLine(itm)
                    Next
                End Using
            Catch ex As Exception
                ' If any file step fails, the method returns before Label10 is set and before the
                ' restart, although the settings and the lists have already been cleared.
                MsgBox("Something went wrong with internal structures of program!", vbExclamation)
                Exit Sub
            End Try
            ' Form1 is told "Reset" just before the restart, so whatever Form1 does with that
            ' label happens as the application shuts down.
            Form1.Label10.Text = "Reset"
            Application.Restart()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click ' Set Profile Image
        Try
            OpenFileDialog1.Filter = "Supported Image(*.jpg;*.bmp;*.png;*.tiff)|*.jpg;*.bmp;*.png;*.tiff|JPEG Picture (*.jpg)|*.jpg|Bitmap (*.bmp)|*.bmp|PNG(*.png)|*.png|Tagged Image File Format (*.tiff)|*.tiff"
            ' The picked path is kept only in the field and shown in the preview; it is saved only
            ' when Button5 applies the account settings.
            If OpenFileDialog1.ShowDialog(Me) = DialogResult.OK Then
                ProfilePic = OpenFileDialog1.FileName
                PictureBox2.ImageLocation = ProfilePic
            End If
        Catch ex As Exception
            MsgBox("Please select valid image file!", vbExclamation)
            ' After any exception the handler calls itself, so the picker opens again until a
            ' choice goes through or the user cancels.
            Call PictureBox2_Click(sender, e)
        End Try
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click ' Apply! Application Setting
        ' SelectedItem is an Object, so this comparison is late-bound against the stored theme
        ' string.
        If My.Settings.Theme = ComboBox1.SelectedItem Then ' If selected Theme are same as current theme
            Reason = "Password change Theme no change"
            SetPassword()
        Else
            ' Clearing Reason makes SetPassword stay silent on success and set "Success", and the
            ' theme prompt below then runs.
            Reason = ""
            Call SetPassword()
            ' A blank or mismatched password stops here, so the theme is not changed and the app
            ' does not restart.
            If Reason = "Fail" Then
                Exit Sub
            Else
                Dim result As DialogResult = MessageBox.Show("Changing theme required application restart. Proceed?", "Proceed?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If result = DialogResult.Yes Then
                    ' Only these six names are written; any other selection leaves the stored
                    ' theme as it was, yet the app still restarts.
                    If ComboBox1.SelectedItem = "Default" Then
                        My.Settings.Theme = "Default"
                    ElseIf ComboBox1.SelectedItem = "Orange" Then
                        My.Settings.Theme = "Orange"
                    ElseIf ComboBox1.SelectedItem = "Blue" Then
                        My.Settings.Theme = "Blue"
                    ElseIf ComboBox1.SelectedItem = "Black" Then
                        My.Settings.Theme = "Black"
                    ElseIf ComboBox1.SelectedItem = "Windows 10" Then
                        My.Settings.Theme = "Windows 10"
                    ElseIf ComboBox1.SelectedItem = "Android" Then
                        My.Settings.Theme = "Android"
                    End If
                    Application.Restart()
                    Exit Sub
                Else
                    Exit Sub
                End If
            End If
        End If
    End Sub

    Sub SetPassword()
        ' This check runs before the equality test because two empty boxes are equal and would
        ' otherwise store an empty password while protection is on.
        If CheckBox1.Checked = True And TextBox3.Text = Nothing And TextBox4.Text = Nothing Then
            Reason = "Fail"
            MsgBox("Password Protection can't be turn on if you leave a blank on password box!", vbExclamation)
            TextBox3.Focus()
        ElseIf CheckBox1.Checked = False Then
            ' With protection off and no stored password, nothing changes, and Reason becomes
            ' "Success" in both modes, so no message is shown.
            If My.Settings.Password.Count() = 0 Then
                Reason = "Success"
            Else
                My.Settings.Password = ""
                If Reason = "Password change Theme no change" Then
                    MsgBox("Password Protection are turn off!", vbInformation)
                Else
                    Reason = "Success"
                End If
            End If
        ElseIf TextBox3.Text = TextBox4.Text And CheckBox1.Checked = True Then
            My.Settings.Password = TextBox3.Text
            If Reason = "Password change Theme no change" Then
                MsgBox("Password Protection are turn on!", vbInformation)
            Else
                Reason = "Success"
            End If
        ElseIf CheckBox1.Checked = True Then
            Reason = "Fail"
            MsgBox("Password mismatched! Please reenter the password correctly!", vbExclamation)
            TextBox3.Focus()
        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged ' when user check the app password do this
        ' Toggles the group from its own current state, so it stays in step with the checkbox only
        ' if Load leaves the two in agreement.
        If Not GroupBox1.Enabled Then
            GroupBox1.Enabled = True
            TextBox3.Focus()
        Else
            GroupBox1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Processes the text in blocks of Mr times Nr (25) characters. Each character is XORed with
    ''' TKey and placed in a 5x5 grid row by row. With ED True the grid is read column by column, so
    ''' a block always gives 25 characters, with unused cells padded by Chr(1). With ED False the
    ''' grid is read back row by row and then every fifth character is taken, which reverses the
    ''' transposition, and the XOR is undone.
    ''' </summary>
    Private Function MessageTransposition(StrDataIn As String, ED As Boolean) As String
        ' Declared 6x6 (indexes 0 to 5), but only the 5x5 part is read, and it is padded again for
        ' each block.
        Dim MsgQueue(5, 5) As String
        Dim i, j, k, l, Md, Nd, Pos As Integer
        Dim MsgCiph, StrDataOut As String
        Const TKey As Integer = 165
        Const Mr As Integer = 5
        Const Nr As Integer = 5

        StrDataOut = ""
        i = 1
        Do While (i <= StrDataIn.Length)
            For k = 0 To Mr
                For l = 0 To Nr
                    MsgQueue(k, l) = Chr(1)
                Next l
            Next k

            ' Md is the last 1-based index of this block; the final block stops at the end of the
            ' input, for example indexes 26 to 30 when the input has 30 characters.
            If (i + (Mr * Nr) - 1 <= StrDataIn.Length) Then
                Md = i + (Mr * Nr) - 1
            Else
                Md = StrDataIn.Length
            End If
            k = 0
            l = 0

            For j = i To Md
                ' Applying XOR with the same TKey twice gives back the original code, which is
                ' what lets the decode path undo the encode path.
                ChkXOR.Checked = True
                If ChkXOR.Checked Then
                    Dim st1 As String = Mid(StrDataIn, j, 1)
                    Dim fullmsg As String = Chr(Asc(st1) Xor TKey)
                    MsgQueue(k, l) = fullmsg


                Else
                    MsgQueue(k, l) = Mid(StrDataIn, j, 1)
                End If

                ' Fills along a row, then moves to the next row after five cells, so the character
                ' at zero-based index 7 in the block goes to row 1, column 2.
                l = l + 1
                If (k > Mr - 1) Then
                    k = 0
                    l = 0
                End If
                If (l > (Nr - 1)) Then
                    l = 0
                    k = k + 1
                End If
            Next j

            ' Column-by-column reading sends cell (k, l) to output index l*5+k, so the character
            ' from the example above (row 1, column 2) goes to position 11.
            If ED = True Then

                For l = 0 To Nr - 1
                    For k = 0 To Mr - 1
                        StrDataOut = StrDataOut & MsgQueue(k, l)
                    Next k
                Next l
            Else ' Decryption
                ' Here the input characters (already XORed) fill the grid row by row, which gives
                ' back the encoded order in MsgCiph; stepping Pos by 5 and wrapping (26 becomes 2)
                ' reads 1, 6, 11, 16, 21, 2, 7, … and so restores the original order.
                Nd = 1
                MsgCiph = ""
                Pos = 1
                For k = 0 To Mr - 1
                    For l = 0 To Nr - 1
                        MsgCiph = MsgCiph & MsgQueue(k, l)
                    Next l
                Next k
                Do While (Nd <= MsgCiph.Length)
                    ChkXOR.Checked = True
                    If ChkXOR.Checked Then
                        ' Encoded padding was Chr(1), and the XOR above turned it into Chr(1 Xor
                        ' TKey), so removing that character drops the padding from the last block.
                        StrDataOut = StrDataOut & Replace((Mid(MsgCiph, Pos, 1)), Chr(1 Xor TKey), "")
                    Else
                        StrDataOut = StrDataOut & Replace((Mid(MsgCiph, Pos, 1)), Chr(1), "")
                    End If
                    Nd = Nd + 1
                    Pos = Pos + Mr
                    If Pos > MsgCiph.Length Then
                        Pos = Pos - MsgCiph.Length + 1
                    End If
                Loop
            End If
            ' Moves to the next block; an empty input skips the loop and returns "".
            i = i + Mr * Nr
        Loop
        Return StrDataOut
    End Function
    ''' <summary>
    ''' lineNumber is 1-based; 0 or a value past the count makes the List indexer throw
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Public Function ReadLine(lineNumber As Integer, lines As List(Of String)) As String
        Return lines(lineNumber - 1)
    End Function

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click ' backup now
        If BackupBrowserDialog.ShowDialog(Me) = DialogResult.OK Then
            My.Computer.FileSystem.CreateDirectory(BackupBrowserDialog.SelectedPath & "\ASM Backup")
            Dim Path As String = BackupBrowserDialog.SelectedPath & "\ASM Backup\"
            Try
                ' Each list item becomes one CRLF-terminated line in the hidden text box, which is
                ' then encoded and written as one of the numbered .asmb files.
                For Each itm As Object In Form1.ListBox1.Items
                    BackupCommandLine.Text += itm & vbCrLf
                Next
                BackupCommandLine.Text = MessageTransposition(BackupCommandLine.Text, True)
                File.WriteAllText(Path & "1.asmb", BackupCommandLine.Text)
                ' The box is cleared after each file, so the next list's text does not build on
                ' the previous file's content.
                BackupCommandLine.Clear()


                For Each itm As Object In Form1.ListBox2.Items
                    BackupCommandLine.Text += itm & vbCrLf
                Next
                BackupCommandLine.Text = MessageTransposition(BackupCommandLine.Text, True)
                File.WriteAllText(Path & "2.asmb", BackupCommandLine.Text)
                BackupCommandLine.Clear()


                For Each itm As Object In Form1.ListBox3.Items
                    BackupCommandLine.Text += itm & vbCrLf
                Next
                BackupCommandLine.Text = MessageTransposition(BackupCommandLine.Text, True)
                File.WriteAllText(Path & "3.asmb", BackupCommandLine.Text)
                BackupCommandLine.Clear()

                Form1.Label10.Text = "Save"
                ' Label10 is set to "Save" before Form1's handler is called, and the settings are
                ' read only after that call returns.
                Call Form1.Button5_Click(sender, e) ' Call the button save in order to save the setting before backup
                BackupCommandLine.Text = MessageTransposition(My.Settings.UserName & vbCrLf &
                                                              My.Settings.NickName & vbCrLf &
                                                              My.Settings.ProfilePic & vbCrLf &
                                                              My.Settings.LastTransaction & vbCrLf &
                                                              My.Settings.Theme & vbCrLf &
                                                              My.Settings.GoalReason & vbCrLf &
                                                              My.Settings.Password & vbCrLf & vbCrLf &
                                                              My.Settings.Cash & vbCrLf &
                                                              My.Settings.InitialCash & vbCrLf &
                                                              My.Settings.Goal & vbCrLf &
                                                              My.Settings.InitialGoal, True)
                File.WriteAllText(Path & "4.asmb", BackupCommandLine.Text)
                ' The date is stored only after all four files are written, so a failure inside
                ' the Try leaves the previous backup date in place.
                My.Settings.BackupDate = Date.Now.ToShortDateString & " " & Date.Now.ToShortTimeString
                Label15.Text = Date.Now.ToShortDateString & " " & Date.Now.ToShortTimeString
                MsgBox("All of the program settings have been backup successfully!", vbInformation)
            Catch ex As Exception
                MsgBox("Something went wrong with internal structures of program!", vbExclamation)
            End Try
        End If
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        If RestoreBrowserDialog.ShowDialog(Me) = DialogResult.OK Then
            Dim Path As String = RestoreBrowserDialog.SelectedPath & "\"
            Dim CurrentDirectory As String = IO.Directory.GetCurrentDirectory
            ' Only 1.asmb is checked here; if any other file is missing, ReadAllText throws and
            ' the corrupted-backup message in the Catch is shown.
            If My.Computer.FileSystem.FileExists(Path & "1.asmb") Then
                Dim result As DialogResult = MessageBox.Show("Are you sure you want to restore previous backup?" & vbCrLf & "Your current apps data will be replaced with your backup!", "Proceed?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If result = DialogResult.Yes Then
                    Try
                        RestoreCommandLine.Clear()
                        ' Settings are read from 4.asmb before any data file is written, so an
                        ' error there leaves the Data folder untouched.
                        RestoreCommandLine.Text = File.ReadAllText(Path & "4.asmb")
                        RestoreCommandLine.Text = MessageTransposition(RestoreCommandLine.Text, False)
                        My.Settings.UserName = RestoreCommandLine.Lines(0)
                        My.Settings.NickName = RestoreCommandLine.Lines(1)
                        My.Settings.ProfilePic = RestoreCommandLine.Lines(2)
                        My.Settings.LastTransaction = RestoreCommandLine.Lines(3)
                        My.Settings.Theme = RestoreCommandLine.Lines(4)
                        My.Settings.GoalReason = RestoreCommandLine.Lines(5)
                        My.Settings.Password = RestoreCommandLine.Lines(6)
                        My.Settings.Cash = RestoreCommandLine.Lines(8)
                        My.Settings.InitialCash = RestoreCommandLine.Lines(9)
                        My.Settings.Goal = RestoreCommandLine.Lines(10)
                        My.Settings.InitialGoal = RestoreCommandLine.Lines(11)

                        ' Each of the three lists is decoded straight into the file Form1 uses,
                        ' and CreateDirectory does nothing if the Data folder already exists.
                        RestoreCommandLine.Clear()
                        My.Computer.FileSystem.CreateDirectory(CurrentDirectory & "\Data")
                        RestoreCommandLine.Text = File.ReadAllText(Path & "1.asmb")
                        RestoreCommandLine.Text = MessageTransposition(RestoreCommandLine.Text, False)
                        File.WriteAllText(CurrentDirectory & "\Data\CashInTransaction.ini", RestoreCommandLine.Text)

                        RestoreCommandLine.Clear()
                        RestoreCommandLine.Text = File.ReadAllText(Path & "2.asmb")
                        RestoreCommandLine.Text = MessageTransposition(RestoreCommandLine.Text, False)
                        File.WriteAllText(CurrentDirectory & "\Data\CashOutTransaction.ini", RestoreCommandLine.Text)

                        RestoreCommandLine.Clear()
                        RestoreCommandLine.Text = File.ReadAllText(Path & "3.asmb")
                        RestoreCommandLine.Text = MessageTransposition(RestoreCommandLine.Text, False)
                        File.WriteAllText(CurrentDirectory & "\Data\LogTransaction.ini", RestoreCommandLine.Text)
                        RestoreCommandLine.Clear()

                        ' Label10 is set to "Reset" just before the restart, the same as in the
                        ' factory reset, and the restore date is stored only after every file has
                        ' been written.
                        Form1.Label10.Text = "Reset"
                        My.Settings.RestoreDate = Date.Now.ToShortDateString & " " & Date.Now.ToShortTimeString
                        Label14.Text = Date.Now.ToShortDateString & " " & Date.Now.ToShortTimeString
                        MsgBox("All of the program settings have been restored succcessfully!" & vbCrLf & "In order to initialise new restored settings, the program must restart now!", MsgBoxStyle.Information)
                        Application.Restart()
                    Catch ex As Exception
                        MsgBox("Sorry for inconvenience! Your backup file is corrupted!", vbExclamation)
                    End Try
                    Exit Sub
                End If
            Else
                MsgBox("Please choose your backup location!", vbExclamation)
            End If
        End If
    End Sub
End Class
