Imports Microsoft.Win32
Imports System.IO
Imports System.Runtime.InteropServices

Public Class Form1

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Public Имя_файла As System.IO.FileInfo
    Public Имя_папки As System.IO.DirectoryInfo

    Public Sub StartListViewIcons()
        Dim shfi As SHFILEINFO
        Dim i As Short
        For i = 0 To 1
            Выбор_папок.Columns.Add("Name", 100, HorizontalAlignment.Left)
            Выбор_папок.Columns.Add("Creation time", 130, HorizontalAlignment.Left)
            Выбор_папок.Columns.Add("Last write time", 130, HorizontalAlignment.Left)
            Выбор_папок.Columns.Add("Last access time", 130, HorizontalAlignment.Left)
            Выбор_папок.Columns.Add("Attributes", 100, HorizontalAlignment.Left)
            inSysIMageList(i) = SHGetFileInfo("", 0, shfi, Marshal.SizeOf(shfi), CInt(SHGFI.SYSICONINDEX Or i))
            SendMessage(Выбор_папок.Handle, CInt(LVM_SETIMAGELIST), i, inSysIMageList(i))

        Next i
    End Sub

    Public Sub FillFiles()
        Dim ff As System.IO.FileInfo
        Dim lstFile As ListViewItem
        Dim shfi As SHFILEINFO = New SHFILEINFO()
        Dim shfiaSize As Integer = Marshal.SizeOf(shfi)
        Dim flags As SHGFI = SHGFI.ICON Or SHGFI.SMALLICON
        Выбор_папок.BeginUpdate()
        Выбор_папок.Items.Clear()
        SHGetFileInfo(ff.FullName, 0, shfi, shfiaSize, flags)
        lstFile = Выбор_папок.Items.Add(ff.Name, shfi.iIcon)
        lstFile.Tag = ff.FullName
        lstFile.SubItems.Add(ff.Extension)
        lstFile.SubItems.Add(ff.Length)
        lstFile.SubItems.Add(ff.CreationTime.ToString())
        lstFile.SubItems.Add(ff.Attributes.ToString())
        Выбор_папок.EndUpdate()

    End Sub
    Public Enum SHGFI
        ICON = &H100
        LARGEICON = 0
        SELECTED = &H10000
        SMALLICON = 1
        SYSICONINDEX = &H4000
    End Enum

    Public Structure SHFILEINFO
        Public hIcon As Integer
        Public iIcon As Integer
        Public dwAttributes As Integer
        <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=MAX_PATH), VBFixedString(MAX_PATH)> Public szDisplayName As String
        <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=80), VBFixedString(80)> Public szTypeName As String
    End Structure
    Private Const MAX_PATH As Integer = 500
    Public Declare Ansi Function SHGetFileInfo Lib "shell32.dll" Alias "SHGetFileInfoA" (ByVal Путь As String, _
            ByVal Атрибуты_файлов As Integer, _
            ByRef psfi As SHFILEINFO, _
            ByVal cbFileInfo As Integer, _
            ByVal uFlags As Integer) As Integer
    <DllImport("user32.dll", CharSet:=CharSet.Ansi, _
                    EntryPoint:="DestroyIcon", _
        SetLastError:=True, ExactSpelling:=True)> _
    Public Shared Function DestroyIcon(ByVal hIcon As Integer) As Integer
    End Function
    <DllImport("user32", CharSet:=CharSet.Ansi, _
                    EntryPoint:="SendMessageA", _
        SetLastError:=True, ExactSpelling:=True)> _
    Public Shared Function SendMessage(ByVal hWnd As IntPtr, ByVal wMsg As Integer, _
        ByVal wParam As Integer, ByVal lParam As Integer) As Integer
    End Function

    Public Const LVM_FIRST As Long = &H1000
    Public Const LVM_SETIMAGELIST As Long = (LVM_FIRST + 3)

    Private Key As Microsoft.Win32.RegistryKey
    Private Строка As String
    Private Индекс As Integer
    Public Директория1 As String
    Public Shared Путь_файла As String
    Public Shared Относительный_путь_файла As FileInfo
    Dim Фильтр As String = "*.*"
    Dim inSysIMageList(2) As Integer
    Private Sub ToolBar11_ButtonClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar11.ButtonClick
        If e.Button Is Выбрать Then
            Выбор_папок.Columns.Clear()
            Список_папок.Items.Clear()
            Выбор_папок.Items.Clear()
            Столбцы()
            Dim shfi As SHFILEINFO = New SHFILEINFO()
            Dim shfiaSize As Integer = Marshal.SizeOf(shfi)
            Dim flags As SHGFI = SHGFI.ICON Or SHGFI.SMALLICON
            If Директория.ShowDialog() = DialogResult.OK Then
                Имя_файла = New System.IO.FileInfo(Директория.SelectedPath)
                Try
                    Имя_папки = New System.IO.DirectoryInfo(Директория.SelectedPath)
                    SHGetFileInfo(Имя_файла.FullName, 0, shfi, shfiaSize, flags)
                    Dim fitem As ListViewItem
                    fitem = Выбор_папок.Items.Add(Имя_файла.Name, shfi.iIcon)
                    fitem.Tag = Имя_файла.FullName
                    Список_папок.Items.Add(Имя_папки.FullName)
                    fitem.SubItems.Add(Имя_папки.CreationTime)
                    fitem.SubItems.Add(Имя_папки.LastWriteTime)
                    fitem.SubItems.Add(Имя_папки.LastAccessTime.ToString())
                    fitem.SubItems.Add(Имя_папки.Attributes.ToString())
                Catch ex As Exception
                End Try
            End If
        End If
        If e.Button Is Открыть Then
            Try
                Dim Индекс_списка_папок As Integer
                Dim Имя_папок As FileInfo
                For Индекс_списка_папок = 0 To Выбор_папок.SelectedItems.Count - 1 Step -1 + 1
                    Имя_папок = New System.IO.FileInfo(Список_папок.Items.Item(Выбор_папок.SelectedIndices(Индекс_списка_папок)))
                    Список_папок.Items.RemoveAt(Выбор_папок.SelectedIndices(Индекс_списка_папок))
                    Выбор_папок.Items.Remove(Выбор_папок.SelectedItems(Индекс_списка_папок))
                    Rename(Имя_папок.FullName, Имя_папок.FullName.Substring(0, Имя_папок.FullName.Length - 39))
                Next
            Catch ex As Exception
            End Try
        End If
        If e.Button Is Диск Then
            Dim Диск As Integer
            Key = Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", True)
            Select Case Список_дисков.Text
                Case "A:\"
                    Диск = 1
                Case "B:\"
                    Диск = 2
                Case "C:\"
                    Диск = 4
                Case "D:\"
                    Диск = 8
                Case "E:\"
                    Диск = 16
                Case "F:\"
                    Диск = 32
                Case "G:\"
                    Диск = 64
                Case "H:\"
                    Диск = 128
                Case "I:\"
                    Диск = 256
                Case "J:\"
                    Диск = 512
                Case "K:\"
                    Диск = 1024
                Case "L:\"
                    Диск = 2048
                Case "M:\"
                    Диск = 4096
                Case "N:\"
                    Диск = 8192
                Case "O:\"
                    Диск = 16384
                Case "P:\"
                    Диск = 32768
                Case "Q:\"
                    Диск = 65536
                Case "R:\"
                    Диск = 131072
                Case "S:\"
                    Диск = 262144
                Case "T:\"
                    Диск = 524288
                Case "U:\"
                    Диск = 1048576
                Case "V:\"
                    Диск = 2097152
                Case "W:\"
                    Диск = 4194304
                Case "X:\"
                    Диск = 8388608
                Case "Y:\"
                    Диск = 16777216
                Case "Z:\"
                    Диск = 33554432
            End Select
            Key.SetValue("NoViewOnDrive", Диск)
            MsgBox("Drive blocked", 64, "Message")
        End If
        If e.Button Is Вид Then
            Выбор_папок.View = View.LargeIcon
        End If
        If e.Button Is Справка1 Then
            Help.ShowHelp(Me, "Help.chm")
        End If
    End Sub

    Private Sub ToolBar8_ButtonClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar8.ButtonClick
        If e.Button Is Обычный_вид Then
            Try
                Dim Индекс_списка_папок As Integer
                Dim Имя_папок As FileInfo
                For Индекс_списка_папок = 0 To Выбор_папок.SelectedItems.Count - 1 Step -1 + 1
                    Имя_папок = New System.IO.FileInfo(Список_папок.Items.Item(Выбор_папок.SelectedIndices(Индекс_списка_папок)))
                    Список_папок.Items.RemoveAt(Выбор_папок.SelectedIndices(Индекс_списка_папок))
                    Выбор_папок.Items.Remove(Выбор_папок.SelectedItems(Индекс_списка_папок))
                    Rename(Имя_папок.FullName, Имя_папок.FullName & ".{00000315-0000-0000-C000-000000000046}")
                Next
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub ToolBar2_ButtonClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar2.ButtonClick
        If e.Button Is Панель_управления Then
            Try
                Dim Индекс_списка_папок As Integer
                Dim Имя_папок As FileInfo
                For Индекс_списка_папок = 0 To Выбор_папок.SelectedItems.Count - 1 Step -1 + 1
                    Имя_папок = New System.IO.FileInfo(Список_папок.Items.Item(Выбор_папок.SelectedIndices(Индекс_списка_папок)))
                    Список_папок.Items.RemoveAt(Выбор_папок.SelectedIndices(Индекс_списка_папок))
                    Выбор_папок.Items.Remove(Выбор_папок.SelectedItems(Индекс_списка_папок))
                    Rename(Имя_папок.FullName, Имя_папок.FullName & ".{21EC2020-3AEA-1069-A2DD-08002B30309D}")
                Next
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub ToolBar6_ButtonClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar6.ButtonClick
        If e.Button Is Свойства_папки Then
            Try
                Dim Индекс_списка_папок As Integer
                Dim Имя_папок As FileInfo
                For Индекс_списка_папок = 0 To Выбор_папок.SelectedItems.Count - 1 Step -1 + 1
                    Имя_папок = New System.IO.FileInfo(Список_папок.Items.Item(Выбор_папок.SelectedIndices(Индекс_списка_папок)))
                    Список_папок.Items.RemoveAt(Выбор_папок.SelectedIndices(Индекс_списка_папок))
                    Выбор_папок.Items.Remove(Выбор_папок.SelectedItems(Индекс_списка_папок))
                    Rename(Имя_папок.FullName, Имя_папок.FullName & ".{6DFD7C5C-2451-11d3-A299-00C04F8EF6AF}")
                Next
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub ToolBar7_ButtonClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar7.ButtonClick
        If e.Button Is Панель_задач Then
            Try
                Dim Индекс_списка_папок As Integer
                Dim Имя_папок As FileInfo
                For Индекс_списка_папок = 0 To Выбор_папок.SelectedItems.Count - 1 Step -1 + 1
                    Имя_папок = New System.IO.FileInfo(Список_папок.Items.Item(Выбор_папок.SelectedIndices(Индекс_списка_папок)))
                    Список_папок.Items.RemoveAt(Выбор_папок.SelectedIndices(Индекс_списка_папок))
                    Выбор_папок.Items.Remove(Выбор_папок.SelectedItems(Индекс_списка_папок))
                    Rename(Имя_папок.FullName, Имя_папок.FullName & ".{0DF44EAA-FF21-4412-828E-260A8728E7F1}")
                Next
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub ToolBar4_ButtonClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar4.ButtonClick
        If e.Button Is Видеоклип Then
            Try
                Dim Индекс_списка_папок As Integer
                Dim Имя_папок As FileInfo
                For Индекс_списка_папок = 0 To Выбор_папок.SelectedItems.Count - 1 Step -1 + 1
                    Имя_папок = New System.IO.FileInfo(Список_папок.Items.Item(Выбор_папок.SelectedIndices(Индекс_списка_папок)))
                    Список_папок.Items.RemoveAt(Выбор_папок.SelectedIndices(Индекс_списка_папок))
                    Выбор_папок.Items.Remove(Выбор_папок.SelectedItems(Индекс_списка_папок))
                    Rename(Имя_папок.FullName, Имя_папок.FullName & ".{00022602-0000-0000-C000-000000000046}")
                Next
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub ToolBar5_ButtonClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar5.ButtonClick
        If e.Button Is Клип_мультимедиа Then
            Try
                Dim Индекс_списка_папок As Integer
                Dim Имя_папок As FileInfo
                For Индекс_списка_папок = 0 To Выбор_папок.SelectedItems.Count - 1 Step -1 + 1
                    Имя_папок = New System.IO.FileInfo(Список_папок.Items.Item(Выбор_папок.SelectedIndices(Индекс_списка_папок)))
                    Список_папок.Items.RemoveAt(Выбор_папок.SelectedIndices(Индекс_списка_папок))
                    Выбор_папок.Items.Remove(Выбор_папок.SelectedItems(Индекс_списка_папок))
                    Rename(Имя_папок.FullName, Имя_папок.FullName & ".{00022601-0000-0000-C000-000000000046}")
                Next
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub ToolBar1_ButtonClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        If e.Button Is Корзина Then
            Try
                Dim Индекс_списка_папок As Integer
                Dim Имя_папок As FileInfo
                For Индекс_списка_папок = 0 To Выбор_папок.SelectedItems.Count - 1 Step -1 + 1
                    Имя_папок = New System.IO.FileInfo(Список_папок.Items.Item(Выбор_папок.SelectedIndices(Индекс_списка_папок)))
                    Список_папок.Items.RemoveAt(Выбор_папок.SelectedIndices(Индекс_списка_папок))
                    Выбор_папок.Items.Remove(Выбор_папок.SelectedItems(Индекс_списка_папок))
                    Rename(Имя_папок.FullName, Имя_папок.FullName & ".{645FF040-5081-101B-9F08-00AA002F954E}")
                Next
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub ToolBar3_ButtonClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar3.ButtonClick
        If e.Button Is Принтеры Then
            Try
                Dim Индекс_списка_папок As Integer
                Dim Имя_папок As FileInfo
                For Индекс_списка_папок = 0 To Выбор_папок.SelectedItems.Count - 1 Step -1 + 1
                    Имя_папок = New System.IO.FileInfo(Список_папок.Items.Item(Выбор_папок.SelectedIndices(Индекс_списка_папок)))
                    Список_папок.Items.RemoveAt(Выбор_папок.SelectedIndices(Индекс_списка_папок))
                    Выбор_папок.Items.Remove(Выбор_папок.SelectedItems(Индекс_списка_папок))
                    Rename(Имя_папок.FullName, Имя_папок.FullName & ".{2227A280-3AEA-1069-A2DE-08002B30309D}")
                Next
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub ToolBar9_ButtonClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar9.ButtonClick
        If e.Button Is Сетевое_окружение Then
            Try
                Dim Индекс_списка_папок As Integer
                Dim Имя_папок As FileInfo
                For Индекс_списка_папок = 0 To Выбор_папок.SelectedItems.Count - 1 Step -1 + 1
                    Имя_папок = New System.IO.FileInfo(Список_папок.Items.Item(Выбор_папок.SelectedIndices(Индекс_списка_папок)))
                    Список_папок.Items.RemoveAt(Выбор_папок.SelectedIndices(Индекс_списка_папок))
                    Выбор_папок.Items.Remove(Выбор_папок.SelectedItems(Индекс_списка_папок))
                    Rename(Имя_папок.FullName, Имя_папок.FullName & ".{208D2C60-3AEA-1069-A2D7-08002B30309D}")
                Next
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub ToolBar10_ButtonClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar10.ButtonClick
        If e.Button Is Справка Then
            Try
                Dim Индекс_списка_папок As Integer
                Dim Имя_папок As FileInfo
                For Индекс_списка_папок = 0 To Выбор_папок.SelectedItems.Count - 1 Step -1 + 1
                    Имя_папок = New System.IO.FileInfo(Список_папок.Items.Item(Выбор_папок.SelectedIndices(Индекс_списка_папок)))
                    Список_папок.Items.RemoveAt(Выбор_папок.SelectedIndices(Индекс_списка_папок))
                    Выбор_папок.Items.Remove(Выбор_папок.SelectedItems(Индекс_списка_папок))
                    Rename(Имя_папок.FullName, Имя_папок.FullName & ".{2559a1f1-21d7-11d4-bdaf-00c04f60b9f0}")
                Next
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub Открыть_доступ_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Открыть_доступ.Click
        Key = Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", True)
        Key.DeleteValue("NoViewOnDrive")
        MsgBox("Block removed", 64, "Message")
    End Sub

    Private Sub Скрыть_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Скрыть.Click
        Dim Диск As Integer
        Key = Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", True)
        Select Case Список_дисков.Text
            Case "A:\"
                Диск = 1
            Case "B:\"
                Диск = 2
            Case "C:\"
                Диск = 4
            Case "D:\"
                Диск = 8
            Case "E:\"
                Диск = 16
            Case "F:\"
                Диск = 32
            Case "G:\"
                Диск = 64
            Case "H:\"
                Диск = 128
            Case "I:\"
                Диск = 256
            Case "J:\"
                Диск = 512
            Case "K:\"
                Диск = 1024
            Case "L:\"
                Диск = 2048
            Case "M:\"
                Диск = 4096
            Case "N:\"
                Диск = 8192
            Case "O:\"
                Диск = 16384
            Case "P:\"
                Диск = 32768
            Case "Q:\"
                Диск = 65536
            Case "R:\"
                Диск = 131072
            Case "S:\"
                Диск = 262144
            Case "T:\"
                Диск = 524288
            Case "U:\"
                Диск = 1048576
            Case "V:\"
                Диск = 2097152
            Case "W:\"
                Диск = 4194304
            Case "X:\"
                Диск = 8388608
            Case "Y:\"
                Диск = 16777216
            Case "Z:\"
                Диск = 33554432
        End Select
        Key.SetValue("NoDrives", Диск)
        MsgBox("The drive is hidden", 64, "Message")

    End Sub

    Private Sub Отобразить_скрытый_диск_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Отобразить_скрытый_диск.Click
        Key = Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", True)
        Key.DeleteValue("NoDrives")
        MsgBox("The drive is displayed", 64, "Message")
    End Sub

    Sub Столбцы()
        Выбор_папок.Columns.Add("Name", 100, HorizontalAlignment.Left)
        Выбор_папок.Columns.Add("Creation time", 130, HorizontalAlignment.Left)
        Выбор_папок.Columns.Add("Last write time", 130, HorizontalAlignment.Left)
        Выбор_папок.Columns.Add("Last access time", 130, HorizontalAlignment.Left)
        Выбор_папок.Columns.Add("Attributes", 100, HorizontalAlignment.Left)
    End Sub

    Private Sub Выбор_папок_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Выбор_папок.DragDrop
        Выбор_папок.Columns.Clear()
        Столбцы()
        Dim i As Integer
        Dim shfi As SHFILEINFO = New SHFILEINFO()
        Dim shfiaSize As Integer = Marshal.SizeOf(shfi)
        Dim flags As SHGFI = SHGFI.ICON Or SHGFI.SMALLICON
        For i = 0 To 100000
            Try
                Dim obj1 As Object
                obj1 = e.Data.GetData(DataFormats.FileDrop).GetValue(i)
                Имя_файла = New System.IO.FileInfo(obj1)
                Dim Элемент_списка As String
                For Each Элемент_списка In Список_папок.Items
                    If Имя_файла.FullName = Элемент_списка Then
                        MsgBox("Such folder already exists in the folder selection window", 16, "Message")
                        GoTo l1
                    End If
                Next
                If Имя_файла.Attributes <> 16 Then
                    MsgBox("It is not folder", 16, "Message")
                    GoTo l1
                End If
                SHGetFileInfo(Имя_файла.FullName, 0, shfi, shfiaSize, flags)
                Dim fitem As ListViewItem
                fitem = Выбор_папок.Items.Add(Имя_файла.Name, shfi.iIcon)
                fitem.Tag = Имя_файла.FullName
                Список_папок.Items.Add(Имя_файла.FullName)
                fitem.SubItems.Add(Имя_файла.CreationTime)
                fitem.SubItems.Add(Имя_файла.LastWriteTime)
                fitem.SubItems.Add(Имя_файла.LastAccessTime.ToString())
                fitem.SubItems.Add(Имя_файла.Attributes.ToString())
            Catch ex As Exception
                GoTo l2
            End Try
l1:
        Next i
l2:
    End Sub

    Private Sub Выбор_папок_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Выбор_папок.DragEnter
        If e.Data.GetDataPresent(DataFormats.FileDrop) = True Then
            e.Effect = DragDropEffects.Copy
        End If
    End Sub


    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Строка = GetSetting("Power demo", "Lock", "Password", "")
        If Строка <> "" Then
            If InputBox("Set the password", "Password") <> Строка Then
                MsgBox("Passwords do not match", 16, "Message")
                End
            End If
        End If
        Строка = GetSetting("Power demo", "Lock", "Check First", "")
        If Строка = "" Then
            SaveSetting("Power demo", "Lock", "Check First", Строка)
            Запуск.Text = "Start  1"
        Else
            Индекс = CInt(Строка)
            Индекс = Индекс + 1
            If Индекс > 30 Then
                MsgBox("You have made more than 30 start. If you want to buy this program, go to http://shop.example/eng/", 64, "Сообщение")
                End
            End If

            SaveSetting("Power demo", "Lock", "Check First", CStr(Индекс))
            Запуск.Text = "Start  " & CStr(Индекс)
            Остаток.Text = "Remained " & CStr(CDbl("30") - Индекс)
        End If
        StartListViewIcons()
    End Sub

    Private Sub Form1_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        If Строка = "" Then
            Строка = "1"
            SaveSetting("Power demo", "Lock", "Check First", Строка)
            Запуск.Text = "Запусков  1"
        Else
            Индекс = CInt(Строка) + 1
            Строка = CStr(Индекс)
            SaveSetting("Power demo", "Lock", "Check First", Строка)
        End If
        If Пароль.Checked Then
            SaveSetting("Power demo", "Lock", "Password", Ввод_пароля.Text)
        End If
    End Sub

    Private Sub Мелкие_значки_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Мелкие_значки.Click
        Выбор_папок.View = View.SmallIcon
    End Sub

    Private Sub Список_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Список.Click
        Выбор_папок.View = View.List
    End Sub

    Private Sub Таблица_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Таблица.Click
        Выбор_папок.View = View.Details
    End Sub

    Private Sub Поставить_сетку_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Поставить_сетку.Click
        Выбор_папок.GridLines = True
    End Sub

    Private Sub Снять_сетку_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Снять_сетку.Click
        Выбор_папок.GridLines = False
    End Sub

End Class
