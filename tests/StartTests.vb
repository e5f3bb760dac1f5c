Public Class StartTests
    <Fact>
    Sub EachStartThatClosesIsCounted()
        ' The run's HOME is new, so the first start of the run shows "Start  1"; other tests may come before this one.
        Dim first = Start()
        Dim count = CInt(first.Запуск.Text.Substring("Start  ".Length))
        first.Close()
        Dim second = Start()
        Assert.Equal("Start  " & count + 1, second.Запуск.Text)
        Assert.Equal("Remained " & 29 - count, second.Остаток.Text)
        second.Close()
    End Sub

    <Fact>
    Sub SavedPasswordIsAskedForAtTheNextStart()
        Dim form = Start()
        form.Пароль.Checked = True
        form.Ввод_пароля.Text = "secret"
        form.Close()
        Dim messages = Answer("secret")
        form = Start()
        Assert.Equal({"Set the password"}, messages)
        Assert.True(form.Visible)
        ' Ticked with no password, the next start asks for none.
        form.Пароль.Checked = True
        form.Ввод_пароля.Text = ""
        form.Close()
    End Sub
End Class
