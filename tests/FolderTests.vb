Imports System.IO
Imports System.Reflection

Public Class FolderTests
    Implements IDisposable

    ReadOnly Root As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
    ReadOnly Form As Form1 = Start()

    Function MakeFolder(name As String) As String
        Return Directory.CreateDirectory(Path.Combine(Root, name)).FullName
    End Function

    ' Drops the paths on the folder list, as a file manager does.
    Sub Drop(ParamArray paths As String())
        Dim drop = GetType(Control).GetMethod("OnDragDrop", BindingFlags.NonPublic Or BindingFlags.Instance)
        Dim data As New DataObject(DataFormats.FileDrop, paths)
        drop.Invoke(Form.Выбор_папок, {New DragEventArgs(data, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy)})
    End Sub

    Function Row(index As Integer) As String()
        Return Form.Выбор_папок.Items(index).SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(cell) cell.Text).ToArray()
    End Function

    Function Details(folder As String) As String()
        Dim info As New DirectoryInfo(folder)
        Return {info.Name, CStr(info.CreationTime), CStr(info.LastWriteTime), CStr(info.LastAccessTime), "Directory"}
    End Function

    <Fact>
    Sub SelectListsTheChosenFolderWithItsDetails()
        Dim folder = MakeFolder("Chosen")
        Form.Директория.SelectedPath = folder
        Answer("")
        Press(Form.Выбрать)
        Assert.Equal(Details(folder), Row(0))
    End Sub

    <Fact>
    Sub DropListsFoldersAndRefusesARepeatAndAFile()
        Dim first = MakeFolder("First"), second = MakeFolder("Second"), notFolder = Path.Combine(Root, "file.txt")
        File.WriteAllText(notFolder, "")
        Dim messages = Answer("", "")
        Drop(first, second, first, notFolder)
        Assert.Equal({"Such folder already exists in the folder selection window", "It is not folder"}, messages)
        Assert.Equal(2, Form.Выбор_папок.Items.Count)
        Assert.Equal(Details(second), Row(1))
    End Sub

    <Fact>
    Sub EachLockButtonRenamesTheSelectedFolderWithItsClsid()
        Dim clsids As New Dictionary(Of ToolBarButton, String) From {
            {Form.Обычный_вид, "{00000315-0000-0000-C000-000000000046}"},
            {Form.Панель_управления, "{21EC2020-3AEA-1069-A2DD-08002B30309D}"},
            {Form.Свойства_папки, "{6DFD7C5C-2451-11d3-A299-00C04F8EF6AF}"},
            {Form.Панель_задач, "{0DF44EAA-FF21-4412-828E-260A8728E7F1}"},
            {Form.Видеоклип, "{00022602-0000-0000-C000-000000000046}"},
            {Form.Клип_мультимедиа, "{00022601-0000-0000-C000-000000000046}"},
            {Form.Корзина, "{645FF040-5081-101B-9F08-00AA002F954E}"},
            {Form.Принтеры, "{2227A280-3AEA-1069-A2DE-08002B30309D}"},
            {Form.Сетевое_окружение, "{208D2C60-3AEA-1069-A2D7-08002B30309D}"},
            {Form.Справка, "{2559a1f1-21d7-11d4-bdaf-00c04f60b9f0}"}}
        For Each button In clsids.Keys
            Dim folder = MakeFolder(button.Text.Trim())
            Drop(folder)
            Form.Выбор_папок.Items(0).Selected = True
            Press(button)
            Assert.True(Directory.Exists(folder & "." & clsids(button)), button.Text)
            Assert.Equal(0, Form.Выбор_папок.Items.Count)
        Next
    End Sub

    <Fact>
    Sub OpenFolderRenamesALockedFolderBack()
        Dim locked = MakeFolder("Locked.{645FF040-5081-101B-9F08-00AA002F954E}")
        Drop(locked)
        Form.Выбор_папок.Items(0).Selected = True
        Press(Form.Открыть)
        Assert.True(Directory.Exists(Path.Combine(Root, "Locked")))
        Assert.Equal(0, Form.Выбор_папок.Items.Count)
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        Form.Close()
        Directory.Delete(Root, True)
    End Sub
End Class
