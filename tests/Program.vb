' What the tests share: starting Form1 as the program does, and answering its modal dialogs as a user would.
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Program
    ' Creates and shows Form1, as the program's Main does.
    Function Start() As Form1
        Dim form As New Form1
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ' Answers the next modal dialogs, one for each answer given: types the answer into the dialog's text box,
    ' if it has one, and presses OK. The list that it returns gathers the dialogs' messages.
    Function Answer(ParamArray answers As String()) As List(Of String)
        Dim messages As New List(Of String)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each dialog As Form In Application.OpenForms
                    If dialog.Modal Then
                        ' Mono's MessageBox draws its text itself, keeping it in a private field.
                        Dim text = dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                        messages.Add(If(text Is Nothing, dialog.Controls.OfType(Of Label)().FirstOrDefault()?.Text, text.GetValue(dialog)))
                        Dim box = dialog.Controls.OfType(Of TextBox)().FirstOrDefault()
                        If box IsNot Nothing Then box.Text = answers(messages.Count - 1)
                        dialog.DialogResult = DialogResult.OK
                        If messages.Count = answers.Length Then timer.Stop()
                        Exit For
                    End If
                Next
            End Sub
        timer.Start()
        Return messages
    End Function

    ' Clicks a toolbar button, as a user's click does.
    Sub Press(button As ToolBarButton)
        Dim click = GetType(ToolBar).GetMethod("OnButtonClick", BindingFlags.NonPublic Or BindingFlags.Instance)
        click.Invoke(button.Parent, {New ToolBarButtonClickEventArgs(button)})
    End Sub
End Module
