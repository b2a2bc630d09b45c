''' <summary>
''' Shows the three transaction lists and the user's profile, and writes the lists back to disk.
''' Load fills ListBox1 to ListBox3 from the files in DataFiles under the working folder's Data
''' folder. It also applies the name, nickname, picture and theme colour from My.Settings. Button5
''' and a normal close write each list to its file and save the settings. The Settings button hides
''' this window rather than closing it, so the lists stay in memory while SettingsForm is open.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' The index ties each file to a list box: 0 is ListBox1, 1 is ListBox2 and 2 is ListBox3. The
    ''' leading backslash lets each path be appended straight to CurrentDirectory.
    ''' </summary>
    Dim DataFiles() As String = {"\Data\CashInTransaction.ini", "\Data\CashOutTransaction.ini", "\Data\LogTransaction.ini"}

    Private Sub AnimationEffectIn_Tick(sender As Object, e As EventArgs) Handles AnimationEffectIn.Tick
        ' Each tick adds 0.1, so ten ticks take the form from 0 to fully opaque.
        Me.Opacity += 0.1
        If Me.Opacity >= 1 Then
            AnimationEffectIn.Enabled = False
        End If
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Lists() As ListBox = {ListBox1, ListBox2, ListBox3}
        For i As Integer = 0 To 2
            ' A missing file leaves its list empty without raising an error.
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.CurrentDirectory & DataFiles(i)) Then
                ' Each line of the file becomes one item, appended after any items already in the
                ' list.
                Lists(i).Items.AddRange(IO.File.ReadAllLines(My.Computer.FileSystem.CurrentDirectory & DataFiles(i)))
            End If
        Next
        Label9.Text = My.Settings.UserName
        Label8.Text = My.Settings.NickName
        PictureBox2.ImageLocation = My.Settings.ProfilePic
        PictureBox3.ImageLocation = My.Settings.ProfilePic
        ' A theme name matching no case, such as "Default", keeps the designer's back colour.
        Select Case My.Settings.Theme
            Case "Black"
                Me.BackColor = Color.Black
            Case "Orange"
                Me.BackColor = Color.DarkOrange
            Case "Blue"
                Me.BackColor = Color.RoyalBlue
            Case "Windows 10"
                Me.BackColor = Color.DodgerBlue
            Case "Android"
                Me.BackColor = Color.SeaGreen
        End Select
    End Sub

    Public Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click ' Save the transactions and the setting
        Dim Lists() As ListBox = {ListBox1, ListBox2, ListBox3}
        ' Creating a folder that already exists is not an error, so saving works on first and
        ' later runs.
        My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.CurrentDirectory & "\Data")
        For i As Integer = 0 To 2
            ' Each file is overwritten, and an empty list writes an empty file. Cast needs every
            ' item to be a String.
            IO.File.WriteAllLines(My.Computer.FileSystem.CurrentDirectory & DataFiles(i), Lists(i).Items.Cast(Of String)())
        Next
        My.Settings.Save()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click ' Settings
        ' Hiding keeps this instance and its lists alive, so SettingsForm can show it again on
        ' close.
        Me.Hide()
        SettingsForm.Show()
    End Sub

    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Label10.Text = "Reset" Then ' Reset and Restore wrote the data files themselves
            My.Settings.Save()
        Else
            ' Here the list boxes are written over the data files, which is why the Reset branch
            ' skips this step.
            Call Button5_Click(sender, e)
        End If
    End Sub
End Class
