Public Class Form1Tests

    <Fact>
    Public Sub MainWindowLoadsTheDataFilesAndSavesThemBack()
        Environment.CurrentDirectory = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Directory.CreateDirectory("Data")
        File.WriteAllLines("Data/CashInTransaction.ini", {"in 1", "in 2"})
        File.WriteAllLines("Data/CashOutTransaction.ini", {"out 1"})
        File.WriteAllLines("Data/LogTransaction.ini", {"log 1"})
        Dim Main = My.MyProject.Forms.Form1
        Main.Show()
        Assert.Equal({"in 1", "in 2"}, Main.ListBox1.Items.Cast(Of String)())
        Assert.Equal({"out 1"}, Main.ListBox2.Items.Cast(Of String)())
        Main.ListBox3.Items.Add("log 2")
        Main.Button5.PerformClick()
        Assert.Equal({"log 1", "log 2"}, File.ReadAllLines("Data/LogTransaction.ini"))
        Main.Close()
    End Sub
End Class
