<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Answers the program's modal dialogs as a user would, and starts each test as the program starts
Public MustInherit Class ProgramTest
    Protected Said As New List(Of String) ' the text of each dialog answered, in order
    Protected Main As Form1
    Private Shared Clicker As Timer ' answers the dialogs of one test only

    ' Closes what an earlier test left open, then factory settings and a new working folder
    Sub New()
        Clicker?.Stop()
        For Each Open As Form In Application.OpenForms.OfType(Of SettingsForm)().ToList() ' its closing shows the main window again
            Open.Close()
        Next
        For Each Open As Form In Application.OpenForms.Cast(Of Form)().ToList()
            Open.Close()
        Next
        Environment.CurrentDirectory = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        My.MySettings.Default.Reset()
    End Sub

    ' Shows the main window as My.Application does
    Protected Sub ShowMain()
        Main = My.MyProject.Forms.Form1
        Main.Show()
    End Sub

    ' Opens the Settings window with the main window's Settings button
    Protected Function OpenSettings() As SettingsForm
        ShowMain()
        Main.Button6.PerformClick()
        Return My.MyProject.Forms.SettingsForm
    End Function

    ' Each answer presses a button of the next dialog that opens; "text|OK" types text into it first
    Protected Sub Answer(ParamArray Answers() As String)
        Dim Pending As New Queue(Of String)(Answers)
        Clicker?.Stop()
        Clicker = New Timer With {.Interval = 100}
        AddHandler Clicker.Tick,
            Sub()
                Dim Dialog = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(Open) Open.Modal)
                If Dialog Is Nothing Then Return
                Dim Message = Dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                Said.Add(If(Message Is Nothing, Dialog.Text, Message.GetValue(Dialog)))
                Dim Parts = Pending.Dequeue().Split("|"c)
                For Each Box In Controls(Dialog).OfType(Of TextBox)().Take(Parts.Length - 1)
                    Box.Text = Parts(0)
                Next
                Controls(Dialog).OfType(Of Button)().First(Function(Button) Button.Text.Replace("&", "") = Parts.Last()).PerformClick()
                If Pending.Count = 0 Then Clicker.Stop()
            End Sub
        Clicker.Start()
    End Sub

    Private Function Controls(Parent As Control) As IEnumerable(Of Control)
        Return Parent.Controls.Cast(Of Control)().SelectMany(Function(Child) {Child}.Concat(Controls(Child)))
    End Function
End Class
