Imports System.IO
Imports Microsoft.Win32

Public Class DriveViewHelpTests
    Implements IDisposable

    ReadOnly Form As Form1 = Start()

    Function Policy(name As String) As Object
        Return Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Policies\Explorer").GetValue(name)
    End Function

    <Fact>
    Sub DriveBlocksTheChosenDriveAndOpenAccessRemovesTheBlock()
        Form.Список_дисков.Text = "D:\"
        Dim messages = Answer("", "")
        Press(Form.Диск)
        Assert.Equal(8, Policy("NoViewOnDrive"))
        Form.Открыть_доступ.PerformClick()
        Assert.Null(Policy("NoViewOnDrive"))
        Assert.Equal({"Drive blocked", "Block removed"}, messages)
    End Sub

    <Fact>
    Sub HideHidesTheChosenDriveAndShowHiddenDriveShowsIt()
        Form.Список_дисков.Text = "Z:\"
        Dim messages = Answer("", "")
        Form.Скрыть.PerformClick()
        Assert.Equal(33554432, Policy("NoDrives"))
        Form.Отобразить_скрытый_диск.PerformClick()
        Assert.Null(Policy("NoDrives"))
        Assert.Equal({"The drive is hidden", "The drive is displayed"}, messages)
    End Sub

    <Fact>
    Sub ViewButtonAndItsMenuSetTheListsViewAndGrid()
        Form.Мелкие_значки.PerformClick()
        Assert.Equal(View.SmallIcon, Form.Выбор_папок.View)
        Press(Form.Вид)
        Assert.Equal(View.LargeIcon, Form.Выбор_папок.View)
        Form.Список.PerformClick()
        Assert.Equal(View.List, Form.Выбор_папок.View)
        Form.Таблица.PerformClick()
        Assert.Equal(View.Details, Form.Выбор_папок.View)
        Form.Снять_сетку.PerformClick()
        Assert.False(Form.Выбор_папок.GridLines)
        Form.Поставить_сетку.PerformClick()
        Assert.True(Form.Выбор_папок.GridLines)
    End Sub

    <Fact>
    Sub HelpHandsHelpChmToTheHelpViewer()
        ' The viewer named in MONO_HELP_VIEWER: a script that copies the file it is given.
        Dim viewer = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        File.WriteAllText(viewer, "#!/bin/sh" & vbLf & "cp ""$1"" ""$0.part"" && mv ""$0.part"" ""$0.chm""" & vbLf)
        Process.Start("chmod", "+x " & viewer).WaitForExit()
        Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", viewer)
        Press(Form.Справка1)
        Dim waited = Stopwatch.StartNew()
        While Not File.Exists(viewer & ".chm") AndAlso waited.Elapsed.TotalSeconds < 10
            Threading.Thread.Sleep(100)
        End While
        Assert.Equal(File.ReadAllBytes(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Help.chm")), File.ReadAllBytes(viewer & ".chm"))
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        Form.Close()
    End Sub
End Class
