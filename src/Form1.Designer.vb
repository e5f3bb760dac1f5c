Partial Class Form1
    Inherits System.Windows.Forms.Form

    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Директория As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Подсказка As System.Windows.Forms.ToolTip
    Friend WithEvents Значки As System.Windows.Forms.ImageList
    Friend WithEvents Значки2 As System.Windows.Forms.ImageList
    Friend WithEvents Ввод_пароля As System.Windows.Forms.TextBox
    Friend WithEvents Пароль As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Остаток As System.Windows.Forms.Label
    Friend WithEvents Запуск As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Выбор_папок As System.Windows.Forms.ListView
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents Список_папок As System.Windows.Forms.ComboBox
    Friend WithEvents Список_дисков As System.Windows.Forms.ComboBox
    Friend WithEvents ToolBar11 As System.Windows.Forms.ToolBar
    Friend WithEvents Выбрать As System.Windows.Forms.ToolBarButton
    Friend WithEvents Открыть As System.Windows.Forms.ToolBarButton
    Friend WithEvents Диск As System.Windows.Forms.ToolBarButton
    Friend WithEvents Меню_диск As System.Windows.Forms.ContextMenu
    Friend WithEvents Открыть_доступ As System.Windows.Forms.MenuItem
    Friend WithEvents Скрыть As System.Windows.Forms.MenuItem
    Friend WithEvents Отобразить_скрытый_диск As System.Windows.Forms.MenuItem
    Friend WithEvents Вид As System.Windows.Forms.ToolBarButton
    Friend WithEvents Меню_вид As System.Windows.Forms.ContextMenu
    Friend WithEvents Мелкие_значки As System.Windows.Forms.MenuItem
    Friend WithEvents Список As System.Windows.Forms.MenuItem
    Friend WithEvents Таблица As System.Windows.Forms.MenuItem
    Friend WithEvents Поставить_сетку As System.Windows.Forms.MenuItem
    Friend WithEvents Снять_сетку As System.Windows.Forms.MenuItem
    Friend WithEvents Справка1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ToolBar10 As System.Windows.Forms.ToolBar
    Friend WithEvents Справка As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBar9 As System.Windows.Forms.ToolBar
    Friend WithEvents Сетевое_окружение As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBar8 As System.Windows.Forms.ToolBar
    Friend WithEvents Обычный_вид As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBar4 As System.Windows.Forms.ToolBar
    Friend WithEvents Видеоклип As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBar3 As System.Windows.Forms.ToolBar
    Friend WithEvents Принтеры As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents Корзина As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBar2 As System.Windows.Forms.ToolBar
    Friend WithEvents Панель_управления As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBar5 As System.Windows.Forms.ToolBar
    Friend WithEvents Клип_мультимедиа As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBar6 As System.Windows.Forms.ToolBar
    Friend WithEvents Свойства_папки As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBar7 As System.Windows.Forms.ToolBar
    Friend WithEvents Панель_задач As System.Windows.Forms.ToolBarButton

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.Директория = New System.Windows.Forms.FolderBrowserDialog
        Me.Подсказка = New System.Windows.Forms.ToolTip(Me.components)
        Me.Список_дисков = New System.Windows.Forms.ComboBox
        Me.Ввод_пароля = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ToolBar10 = New System.Windows.Forms.ToolBar
        Me.Справка = New System.Windows.Forms.ToolBarButton
        Me.Значки = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolBar9 = New System.Windows.Forms.ToolBar
        Me.Сетевое_окружение = New System.Windows.Forms.ToolBarButton
        Me.ToolBar8 = New System.Windows.Forms.ToolBar
        Me.Обычный_вид = New System.Windows.Forms.ToolBarButton
        Me.ToolBar4 = New System.Windows.Forms.ToolBar
        Me.Видеоклип = New System.Windows.Forms.ToolBarButton
        Me.ToolBar3 = New System.Windows.Forms.ToolBar
        Me.Принтеры = New System.Windows.Forms.ToolBarButton
        Me.ToolBar1 = New System.Windows.Forms.ToolBar
        Me.Корзина = New System.Windows.Forms.ToolBarButton
        Me.ToolBar2 = New System.Windows.Forms.ToolBar
        Me.Панель_управления = New System.Windows.Forms.ToolBarButton
        Me.ToolBar5 = New System.Windows.Forms.ToolBar
        Me.Клип_мультимедиа = New System.Windows.Forms.ToolBarButton
        Me.ToolBar6 = New System.Windows.Forms.ToolBar
        Me.Свойства_папки = New System.Windows.Forms.ToolBarButton
        Me.ToolBar7 = New System.Windows.Forms.ToolBar
        Me.Панель_задач = New System.Windows.Forms.ToolBarButton
        Me.Выбор_папок = New System.Windows.Forms.ListView
        Me.Значки2 = New System.Windows.Forms.ImageList(Me.components)
        Me.Пароль = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Остаток = New System.Windows.Forms.Label
        Me.Запуск = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Splitter1 = New System.Windows.Forms.Splitter
        Me.Список_папок = New System.Windows.Forms.ComboBox
        Me.ToolBar11 = New System.Windows.Forms.ToolBar
        Me.Выбрать = New System.Windows.Forms.ToolBarButton
        Me.Открыть = New System.Windows.Forms.ToolBarButton
        Me.Диск = New System.Windows.Forms.ToolBarButton
        Me.Меню_диск = New System.Windows.Forms.ContextMenu
        Me.Открыть_доступ = New System.Windows.Forms.MenuItem
        Me.Скрыть = New System.Windows.Forms.MenuItem
        Me.Отобразить_скрытый_диск = New System.Windows.Forms.MenuItem
        Me.Вид = New System.Windows.Forms.ToolBarButton
        Me.Меню_вид = New System.Windows.Forms.ContextMenu
        Me.Мелкие_значки = New System.Windows.Forms.MenuItem
        Me.Список = New System.Windows.Forms.MenuItem
        Me.Таблица = New System.Windows.Forms.MenuItem
        Me.Поставить_сетку = New System.Windows.Forms.MenuItem
        Me.Снять_сетку = New System.Windows.Forms.MenuItem
        Me.Справка1 = New System.Windows.Forms.ToolBarButton
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Список_дисков
        '
        Me.Список_дисков.Items.AddRange(New Object() {"A:\", "B:\", "C:\", "D:\", "E:\", "F:\", "G:\", "H:\", "I:\", "J:\", "K:\", "L:\", "M:\", "N:\", "O:\", "P:\", "Q:\", "R:\", "S:\", "T:\", "U:\", "V:\", "W:\", "X:\", "Y:\", "Z:\"})
        Me.Список_дисков.Location = New System.Drawing.Point(440, 48)
        Me.Список_дисков.Name = "Список_дисков"
        Me.Список_дисков.Size = New System.Drawing.Size(56, 21)
        Me.Список_дисков.TabIndex = 186
        Me.Подсказка.SetToolTip(Me.Список_дисков, "Выбор диска")
        '
        'Ввод_пароля
        '
        Me.Ввод_пароля.Location = New System.Drawing.Point(424, 22)
        Me.Ввод_пароля.Name = "Ввод_пароля"
        Me.Ввод_пароля.Size = New System.Drawing.Size(72, 20)
        Me.Ввод_пароля.TabIndex = 193
        Me.Ввод_пароля.Text = ""
        Me.Подсказка.SetToolTip(Me.Ввод_пароля, "Password input")
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.ToolBar10)
        Me.Panel1.Controls.Add(Me.ToolBar9)
        Me.Panel1.Controls.Add(Me.ToolBar8)
        Me.Panel1.Controls.Add(Me.ToolBar4)
        Me.Panel1.Controls.Add(Me.ToolBar3)
        Me.Panel1.Controls.Add(Me.ToolBar1)
        Me.Panel1.Controls.Add(Me.ToolBar2)
        Me.Panel1.Controls.Add(Me.ToolBar5)
        Me.Panel1.Controls.Add(Me.ToolBar6)
        Me.Panel1.Controls.Add(Me.ToolBar7)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(160, 336)
        Me.Panel1.TabIndex = 140
        Me.Подсказка.SetToolTip(Me.Panel1, "Folder views ")
        '
        'ToolBar10
        '
        Me.ToolBar10.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar10.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.Справка})
        Me.ToolBar10.ButtonSize = New System.Drawing.Size(37, 37)
        Me.ToolBar10.Divider = False
        Me.ToolBar10.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolBar10.DropDownArrows = True
        Me.ToolBar10.ImageList = Me.Значки
        Me.ToolBar10.Location = New System.Drawing.Point(0, 294)
        Me.ToolBar10.Name = "ToolBar10"
        Me.ToolBar10.ShowToolTips = True
        Me.ToolBar10.Size = New System.Drawing.Size(96, 34)
        Me.ToolBar10.TabIndex = 172
        Me.ToolBar10.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        '
        'Справка
        '
        Me.Справка.ImageIndex = 9
        Me.Справка.Text = "Help"
        Me.Справка.ToolTipText = "The folder takes the view and functions of  Window help"
        '
        'Значки
        '
        Me.Значки.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.Значки.ImageSize = New System.Drawing.Size(24, 24)
        Me.Значки.ImageStream = CType(resources.GetObject("Значки.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.Значки.TransparentColor = System.Drawing.Color.Transparent
        '
        'ToolBar9
        '
        Me.ToolBar9.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar9.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.Сетевое_окружение})
        Me.ToolBar9.ButtonSize = New System.Drawing.Size(37, 37)
        Me.ToolBar9.Divider = False
        Me.ToolBar9.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolBar9.DropDownArrows = True
        Me.ToolBar9.ImageList = Me.Значки
        Me.ToolBar9.Location = New System.Drawing.Point(0, 264)
        Me.ToolBar9.Name = "ToolBar9"
        Me.ToolBar9.ShowToolTips = True
        Me.ToolBar9.Size = New System.Drawing.Size(144, 34)
        Me.ToolBar9.TabIndex = 171
        Me.ToolBar9.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        '
        'Сетевое_окружение
        '
        Me.Сетевое_окружение.ImageIndex = 8
        Me.Сетевое_окружение.Text = "Network"
        Me.Сетевое_окружение.ToolTipText = "The folder takes the view and functions of the ""Network"" folder"
        '
        'ToolBar8
        '
        Me.ToolBar8.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar8.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.Обычный_вид})
        Me.ToolBar8.ButtonSize = New System.Drawing.Size(37, 37)
        Me.ToolBar8.Divider = False
        Me.ToolBar8.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolBar8.DropDownArrows = True
        Me.ToolBar8.ImageList = Me.Значки
        Me.ToolBar8.Location = New System.Drawing.Point(0, 0)
        Me.ToolBar8.Name = "ToolBar8"
        Me.ToolBar8.ShowToolTips = True
        Me.ToolBar8.Size = New System.Drawing.Size(120, 34)
        Me.ToolBar8.TabIndex = 170
        Me.ToolBar8.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        '
        'Обычный_вид
        '
        Me.Обычный_вид.ImageIndex = 5
        Me.Обычный_вид.Text = "Standard view" & vbTab
        Me.Обычный_вид.ToolTipText = "The folder takes standard view but is inaccessible"
        '
        'ToolBar4
        '
        Me.ToolBar4.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar4.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.Видеоклип})
        Me.ToolBar4.ButtonSize = New System.Drawing.Size(37, 37)
        Me.ToolBar4.Divider = False
        Me.ToolBar4.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolBar4.DropDownArrows = True
        Me.ToolBar4.ImageList = Me.Значки
        Me.ToolBar4.Location = New System.Drawing.Point(0, 135)
        Me.ToolBar4.Name = "ToolBar4"
        Me.ToolBar4.ShowToolTips = True
        Me.ToolBar4.Size = New System.Drawing.Size(96, 34)
        Me.ToolBar4.TabIndex = 169
        Me.ToolBar4.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        '
        'Видеоклип
        '
        Me.Видеоклип.ImageIndex = 2
        Me.Видеоклип.Text = "Video clip"
        Me.Видеоклип.ToolTipText = "The folder takes the view and functions of  a video clip."
        '
        'ToolBar3
        '
        Me.ToolBar3.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar3.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.Принтеры})
        Me.ToolBar3.ButtonSize = New System.Drawing.Size(37, 37)
        Me.ToolBar3.Divider = False
        Me.ToolBar3.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolBar3.DropDownArrows = True
        Me.ToolBar3.ImageList = Me.Значки
        Me.ToolBar3.Location = New System.Drawing.Point(0, 231)
        Me.ToolBar3.Name = "ToolBar3"
        Me.ToolBar3.ShowToolTips = True
        Me.ToolBar3.Size = New System.Drawing.Size(96, 34)
        Me.ToolBar3.TabIndex = 168
        Me.ToolBar3.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        '
        'Принтеры
        '
        Me.Принтеры.ImageIndex = 6
        Me.Принтеры.Text = "Printers"
        Me.Принтеры.ToolTipText = "The folder takes the view and functions of  the ""Printers"" folder"
        '
        'ToolBar1
        '
        Me.ToolBar1.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.Корзина})
        Me.ToolBar1.ButtonSize = New System.Drawing.Size(37, 37)
        Me.ToolBar1.Divider = False
        Me.ToolBar1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolBar1.DropDownArrows = True
        Me.ToolBar1.ImageList = Me.Значки
        Me.ToolBar1.Location = New System.Drawing.Point(0, 199)
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBar1.ShowToolTips = True
        Me.ToolBar1.Size = New System.Drawing.Size(96, 34)
        Me.ToolBar1.TabIndex = 167
        Me.ToolBar1.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        '
        'Корзина
        '
        Me.Корзина.ImageIndex = 1
        Me.Корзина.Text = "Recycle bin"
        Me.Корзина.ToolTipText = "The folder takes the view and functions of  the recycle bin"
        '
        'ToolBar2
        '
        Me.ToolBar2.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar2.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.Панель_управления})
        Me.ToolBar2.ButtonSize = New System.Drawing.Size(37, 37)
        Me.ToolBar2.Divider = False
        Me.ToolBar2.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolBar2.DropDownArrows = True
        Me.ToolBar2.ImageList = Me.Значки
        Me.ToolBar2.Location = New System.Drawing.Point(4, 34)
        Me.ToolBar2.Name = "ToolBar2"
        Me.ToolBar2.ShowToolTips = True
        Me.ToolBar2.Size = New System.Drawing.Size(130, 34)
        Me.ToolBar2.TabIndex = 166
        Me.ToolBar2.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        '
        'Панель_управления
        '
        Me.Панель_управления.ImageIndex = 0
        Me.Панель_управления.Text = "Control panel" & vbTab
        Me.Панель_управления.ToolTipText = "The folder takes the view and functions of the control panel"
        '
        'ToolBar5
        '
        Me.ToolBar5.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar5.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.Клип_мультимедиа})
        Me.ToolBar5.ButtonSize = New System.Drawing.Size(37, 37)
        Me.ToolBar5.Divider = False
        Me.ToolBar5.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolBar5.DropDownArrows = True
        Me.ToolBar5.ImageList = Me.Значки
        Me.ToolBar5.Location = New System.Drawing.Point(0, 169)
        Me.ToolBar5.Name = "ToolBar5"
        Me.ToolBar5.ShowToolTips = True
        Me.ToolBar5.Size = New System.Drawing.Size(136, 34)
        Me.ToolBar5.TabIndex = 169
        Me.ToolBar5.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        '
        'Клип_мультимедиа
        '
        Me.Клип_мультимедиа.ImageIndex = 3
        Me.Клип_мультимедиа.Text = "Multimedia clip"
        Me.Клип_мультимедиа.ToolTipText = "The folder takes the view and functions of  a multimedia clip"
        '
        'ToolBar6
        '
        Me.ToolBar6.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar6.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.Свойства_папки})
        Me.ToolBar6.ButtonSize = New System.Drawing.Size(37, 37)
        Me.ToolBar6.Divider = False
        Me.ToolBar6.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolBar6.DropDownArrows = True
        Me.ToolBar6.ImageList = Me.Значки
        Me.ToolBar6.Location = New System.Drawing.Point(4, 68)
        Me.ToolBar6.Name = "ToolBar6"
        Me.ToolBar6.ShowToolTips = True
        Me.ToolBar6.Size = New System.Drawing.Size(120, 34)
        Me.ToolBar6.TabIndex = 169
        Me.ToolBar6.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        '
        'Свойства_папки
        '
        Me.Свойства_папки.ImageIndex = 7
        Me.Свойства_папки.Text = "Folder properties"
        Me.Свойства_папки.ToolTipText = "The folder takes the view and functions of  the ""Folder Properties"" system fold" & _
        "er"
        '
        'ToolBar7
        '
        Me.ToolBar7.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar7.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.Панель_задач})
        Me.ToolBar7.ButtonSize = New System.Drawing.Size(37, 37)
        Me.ToolBar7.Divider = False
        Me.ToolBar7.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolBar7.DropDownArrows = True
        Me.ToolBar7.ImageList = Me.Значки
        Me.ToolBar7.Location = New System.Drawing.Point(4, 102)
        Me.ToolBar7.Name = "ToolBar7"
        Me.ToolBar7.ShowToolTips = True
        Me.ToolBar7.Size = New System.Drawing.Size(112, 34)
        Me.ToolBar7.TabIndex = 169
        Me.ToolBar7.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        '
        'Панель_задач
        '
        Me.Панель_задач.ImageIndex = 4
        Me.Панель_задач.Text = "Task panel"
        Me.Панель_задач.ToolTipText = "The folder takes the view and functions of  the task panel"
        '
        'Выбор_папок
        '
        Me.Выбор_папок.AllowDrop = True
        Me.Выбор_папок.BackColor = System.Drawing.Color.White
        Me.Выбор_папок.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Выбор_папок.GridLines = True
        Me.Выбор_папок.Location = New System.Drawing.Point(163, 0)
        Me.Выбор_папок.Name = "Выбор_папок"
        Me.Выбор_папок.Size = New System.Drawing.Size(453, 336)
        Me.Выбор_папок.TabIndex = 3
        Me.Подсказка.SetToolTip(Me.Выбор_папок, "Folder selection")
        '
        'Значки2
        '
        Me.Значки2.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.Значки2.ImageSize = New System.Drawing.Size(32, 32)
        Me.Значки2.ImageStream = CType(resources.GetObject("Значки2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.Значки2.TransparentColor = System.Drawing.Color.Transparent
        '
        'Пароль
        '
        Me.Пароль.Location = New System.Drawing.Point(344, 24)
        Me.Пароль.Name = "Пароль"
        Me.Пароль.Size = New System.Drawing.Size(80, 16)
        Me.Пароль.TabIndex = 192
        Me.Пароль.Text = "Password"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(360, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 16)
        Me.Label1.TabIndex = 191
        Me.Label1.Text = "Drive"
        '
        'Остаток
        '
        Me.Остаток.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Остаток.Location = New System.Drawing.Point(512, 48)
        Me.Остаток.Name = "Остаток"
        Me.Остаток.Size = New System.Drawing.Size(104, 23)
        Me.Остаток.TabIndex = 190
        '
        'Запуск
        '
        Me.Запуск.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Запуск.Location = New System.Drawing.Point(512, 24)
        Me.Запуск.Name = "Запуск"
        Me.Запуск.Size = New System.Drawing.Size(104, 24)
        Me.Запуск.TabIndex = 189
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel2.Controls.Add(Me.Выбор_папок)
        Me.Panel2.Controls.Add(Me.Splitter1)
        Me.Panel2.Controls.Add(Me.Panel1)
        Me.Panel2.Location = New System.Drawing.Point(0, 76)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(616, 336)
        Me.Panel2.TabIndex = 188
        '
        'Splitter1
        '
        Me.Splitter1.Location = New System.Drawing.Point(160, 0)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(3, 336)
        Me.Splitter1.TabIndex = 139
        Me.Splitter1.TabStop = False
        '
        'Список_папок
        '
        Me.Список_папок.Location = New System.Drawing.Point(464, 166)
        Me.Список_папок.Name = "Список_папок"
        Me.Список_папок.Size = New System.Drawing.Size(32, 21)
        Me.Список_папок.TabIndex = 187
        '
        'ToolBar11
        '
        Me.ToolBar11.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar11.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.Выбрать, Me.Открыть, Me.Диск, Me.Вид, Me.Справка1})
        Me.ToolBar11.ButtonSize = New System.Drawing.Size(37, 37)
        Me.ToolBar11.Divider = False
        Me.ToolBar11.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolBar11.DropDownArrows = True
        Me.ToolBar11.ImageList = Me.Значки2
        Me.ToolBar11.Location = New System.Drawing.Point(-8, 16)
        Me.ToolBar11.Name = "ToolBar11"
        Me.ToolBar11.ShowToolTips = True
        Me.ToolBar11.Size = New System.Drawing.Size(352, 56)
        Me.ToolBar11.TabIndex = 194
        '
        'Выбрать
        '
        Me.Выбрать.ImageIndex = 8
        Me.Выбрать.Text = "Select"
        Me.Выбрать.ToolTipText = "Selection and views of folders"
        '
        'Открыть
        '
        Me.Открыть.ImageIndex = 1
        Me.Открыть.Text = "Open Folder"
        Me.Открыть.ToolTipText = "Removal of folder protection"
        '
        'Диск
        '
        Me.Диск.DropDownMenu = Me.Меню_диск
        Me.Диск.ImageIndex = 7
        Me.Диск.Style = System.Windows.Forms.ToolBarButtonStyle.DropDownButton
        Me.Диск.Text = "Drive"
        Me.Диск.ToolTipText = "Protection of drives and drive partitions"
        '
        'Меню_диск
        '
        Me.Меню_диск.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Открыть_доступ, Me.Скрыть, Me.Отобразить_скрытый_диск})
        '
        'Открыть_доступ
        '
        Me.Открыть_доступ.Index = 0
        Me.Открыть_доступ.Text = "Open access"
        '
        'Скрыть
        '
        Me.Скрыть.Index = 1
        Me.Скрыть.Text = "Hide"
        '
        'Отобразить_скрытый_диск
        '
        Me.Отобразить_скрытый_диск.Index = 2
        Me.Отобразить_скрытый_диск.Text = "Show hidden drive"
        '
        'Вид
        '
        Me.Вид.DropDownMenu = Me.Меню_вид
        Me.Вид.ImageIndex = 6
        Me.Вид.Style = System.Windows.Forms.ToolBarButtonStyle.DropDownButton
        Me.Вид.Text = "View"
        Me.Вид.ToolTipText = "View style in the folder selection window"
        '
        'Меню_вид
        '
        Me.Меню_вид.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Мелкие_значки, Me.Список, Me.Таблица, Me.Поставить_сетку, Me.Снять_сетку})
        '
        'Мелкие_значки
        '
        Me.Мелкие_значки.Index = 0
        Me.Мелкие_значки.Text = "Small Icons"
        '
        'Список
        '
        Me.Список.Index = 1
        Me.Список.Text = "List"
        '
        'Таблица
        '
        Me.Таблица.Index = 2
        Me.Таблица.Text = "Details"
        '
        'Поставить_сетку
        '
        Me.Поставить_сетку.Index = 3
        Me.Поставить_сетку.Text = "Show grid"
        '
        'Снять_сетку
        '
        Me.Снять_сетку.Index = 4
        Me.Снять_сетку.Text = "Hide grid"
        '
        'Справка1
        '
        Me.Справка1.ImageIndex = 0
        Me.Справка1.Text = "Help"
        Me.Справка1.ToolTipText = "Help"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(616, 413)
        Me.Controls.Add(Me.ToolBar11)
        Me.Controls.Add(Me.Ввод_пароля)
        Me.Controls.Add(Me.Пароль)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Остаток)
        Me.Controls.Add(Me.Запуск)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Список_папок)
        Me.Controls.Add(Me.Список_дисков)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Locker (trial version)"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
