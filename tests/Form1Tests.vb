''' <summary>
''' Checks the main window against data files and settings in a fresh working folder. It covers
''' loading and saving the transaction files, the theme colour, and the startup password prompt.
''' </summary>
Public Class Form1Tests
    Inherits ProgramTest

    <Fact>
    Public Sub MainWindowLoadsTheDataFilesAndSavesThemBack()
        Directory.CreateDirectory("Data")
        File.WriteAllLines("Data/CashInTransaction.ini", {"in 1", "in 2"})
        File.WriteAllLines("Data/CashOutTransaction.ini", {"out 1"})
        File.WriteAllLines("Data/LogTransaction.ini", {"log 1"})
        ShowMain()
        Assert.Equal({"in 1", "in 2"}, Main.ListBox1.Items.Cast(Of String)())
        Assert.Equal({"out 1"}, Main.ListBox2.Items.Cast(Of String)())
        Main.ListBox3.Items.Add("log 2")
        Main.Button5.PerformClick()
        ' Button5 writes the whole list back, so the file holds the loaded line followed by the
        ' added one.
        Assert.Equal({"log 1", "log 2"}, File.ReadAllLines("Data/LogTransaction.ini"))
    End Sub

    <Fact>
    Public Sub ThemeSettingShowsInTheMainWindow()
        My.MySettings.Default.Theme = "Black"
        ShowMain()
        Assert.Equal(Drawing.Color.Black, Main.BackColor)
    End Sub

    <Fact>
    Public Sub StartAsksForThePassword()
        My.MySettings.Default.Password = "s3cret"
        ' Calls the protected OnStartup through reflection; its Boolean result is False when the
        ' Startup handler cancels.
        Dim Start = Function() GetType(My.MyApplication).GetMethod("OnStartup", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(
            New My.MyApplication(), {New ApplicationServices.StartupEventArgs(New ObjectModel.ReadOnlyCollection(Of String)({}))})
        ' Queues one reply for the next InputBox: type "wrong", then press OK.
        Answer("wrong|OK")
        Assert.False(Start())
        Answer("s3cret|OK")
        Assert.True(Start())
        ' Said records each InputBox by its title, giving one entry per start.
        Assert.Equal({"Password", "Password"}, Said)
    End Sub
End Class
