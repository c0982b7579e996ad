Partial Class Form1

    'Форма переопределяет dispose для очистки списка компонентов.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Требуется конструктором форм Windows.Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Tablo As System.Windows.Forms.TextBox
    Friend WithEvents sysvybor1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents sysvybor2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents proverka As System.Windows.Forms.Button
    Friend WithEvents tochnost As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Rim_check As System.Windows.Forms.CheckBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents vvod1 As System.Windows.Forms.Label
    Friend WithEvents vvod2 As System.Windows.Forms.Label
    Friend WithEvents rim_ext As System.Windows.Forms.CheckBox
    Friend WithEvents clear As System.Windows.Forms.Button
    Friend WithEvents preferens As System.Windows.Forms.GroupBox
    Friend WithEvents not_bukva As System.Windows.Forms.CheckBox

    'ПРИМЕЧАНИЕ: следующая процедура является обязательной для конструктора форм Windows.Forms
    'Для ее модификации используйте конструктор форм Windows.  Не изменяйте ее в
    'редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.vvod1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.vvod2 = New System.Windows.Forms.Label
        Me.Tablo = New System.Windows.Forms.TextBox
        Me.sysvybor1 = New System.Windows.Forms.NumericUpDown
        Me.sysvybor2 = New System.Windows.Forms.NumericUpDown
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.MenuItem7 = New System.Windows.Forms.MenuItem
        Me.proverka = New System.Windows.Forms.Button
        Me.tochnost = New System.Windows.Forms.NumericUpDown
        Me.Label8 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.clear = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.Rim_check = New System.Windows.Forms.CheckBox
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rim_ext = New System.Windows.Forms.CheckBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.preferens = New System.Windows.Forms.GroupBox
        Me.not_bukva = New System.Windows.Forms.CheckBox
        CType(Me.sysvybor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sysvybor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tochnost, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.preferens.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(8, 64)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(544, 22)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.Text = ""
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(8, 112)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(544, 22)
        Me.TextBox3.TabIndex = 2
        Me.TextBox3.Text = ""
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button1.Location = New System.Drawing.Point(8, 16)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(368, 24)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "перевести"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label1.Location = New System.Drawing.Point(8, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(616, 40)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Системы счисления"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vvod1
        '
        Me.vvod1.Location = New System.Drawing.Point(8, 48)
        Me.vvod1.Name = "vvod1"
        Me.vvod1.Size = New System.Drawing.Size(256, 16)
        Me.vvod1.TabIndex = 6
        Me.vvod1.Text = "Введите число:"
        Me.vvod1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(568, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 16)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Система:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(568, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 16)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Система:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vvod2
        '
        Me.vvod2.Location = New System.Drawing.Point(8, 96)
        Me.vvod2.Name = "vvod2"
        Me.vvod2.Size = New System.Drawing.Size(256, 16)
        Me.vvod2.TabIndex = 9
        Me.vvod2.Text = "Получившееся число:"
        '
        'Tablo
        '
        Me.Tablo.BackColor = System.Drawing.SystemColors.Control
        Me.Tablo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Tablo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Tablo.Location = New System.Drawing.Point(8, 80)
        Me.Tablo.Name = "Tablo"
        Me.Tablo.ReadOnly = True
        Me.Tablo.Size = New System.Drawing.Size(608, 20)
        Me.Tablo.TabIndex = 11
        Me.Tablo.Text = "Добро пожаловать в программу! Введите число!"
        '
        'sysvybor1
        '
        Me.sysvybor1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.sysvybor1.Location = New System.Drawing.Point(568, 64)
        Me.sysvybor1.Maximum = New Decimal(New Integer() {36, 0, 0, 0})
        Me.sysvybor1.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.sysvybor1.Name = "sysvybor1"
        Me.sysvybor1.Size = New System.Drawing.Size(64, 22)
        Me.sysvybor1.TabIndex = 12
        Me.sysvybor1.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'sysvybor2
        '
        Me.sysvybor2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.sysvybor2.Location = New System.Drawing.Point(568, 112)
        Me.sysvybor2.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.sysvybor2.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.sysvybor2.Name = "sysvybor2"
        Me.sysvybor2.Size = New System.Drawing.Size(64, 22)
        Me.sysvybor2.TabIndex = 13
        Me.sysvybor2.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem3})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem2})
        Me.MenuItem1.Text = "Меню"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 0
        Me.MenuItem2.Text = "Выход"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 1
        Me.MenuItem3.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem4, Me.MenuItem6, Me.MenuItem7})
        Me.MenuItem3.Text = "Помощь"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 0
        Me.MenuItem4.Text = "Описание программы"
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 1
        Me.MenuItem6.Text = "Общие сведения о системах счисления"
        '
        'MenuItem7
        '
        Me.MenuItem7.Index = 2
        Me.MenuItem7.Text = "Версия"
        '
        'proverka
        '
        Me.proverka.BackColor = System.Drawing.SystemColors.Control
        Me.proverka.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.proverka.Location = New System.Drawing.Point(8, 48)
        Me.proverka.Name = "proverka"
        Me.proverka.Size = New System.Drawing.Size(184, 24)
        Me.proverka.TabIndex = 15
        Me.proverka.Text = "обратно"
        '
        'tochnost
        '
        Me.tochnost.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tochnost.Location = New System.Drawing.Point(576, 16)
        Me.tochnost.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.tochnost.Name = "tochnost"
        Me.tochnost.Size = New System.Drawing.Size(40, 22)
        Me.tochnost.TabIndex = 16
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(392, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(192, 23)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "Количество знаков после запятой:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.clear)
        Me.GroupBox2.Controls.Add(Me.proverka)
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Controls.Add(Me.tochnost)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Tablo)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 144)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(624, 112)
        Me.GroupBox2.TabIndex = 19
        Me.GroupBox2.TabStop = False
        '
        'clear
        '
        Me.clear.BackColor = System.Drawing.SystemColors.Control
        Me.clear.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.clear.Location = New System.Drawing.Point(200, 48)
        Me.clear.Name = "clear"
        Me.clear.Size = New System.Drawing.Size(176, 24)
        Me.clear.TabIndex = 18
        Me.clear.Text = "стереть"
        '
        'Label9
        '
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label9.Location = New System.Drawing.Point(544, 56)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(72, 16)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Версия 2.11"
        '
        'Rim_check
        '
        Me.Rim_check.BackColor = System.Drawing.Color.Gainsboro
        Me.Rim_check.Location = New System.Drawing.Point(8, 24)
        Me.Rim_check.Name = "Rim_check"
        Me.Rim_check.Size = New System.Drawing.Size(136, 24)
        Me.Rim_check.TabIndex = 2
        Me.Rim_check.Text = "Римское число"
        '
        'RadioButton2
        '
        Me.RadioButton2.BackColor = System.Drawing.Color.Gainsboro
        Me.RadioButton2.Enabled = False
        Me.RadioButton2.Location = New System.Drawing.Point(160, 48)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(128, 16)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "римское-арабское"
        '
        'RadioButton1
        '
        Me.RadioButton1.BackColor = System.Drawing.Color.Gainsboro
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(160, 32)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(128, 16)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "арабское-римское"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Gainsboro
        Me.GroupBox1.Controls.Add(Me.rim_ext)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.Rim_check)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 264)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(304, 72)
        Me.GroupBox1.TabIndex = 18
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Римский блок"
        '
        'rim_ext
        '
        Me.rim_ext.Enabled = False
        Me.rim_ext.Location = New System.Drawing.Point(8, 48)
        Me.rim_ext.Name = "rim_ext"
        Me.rim_ext.Size = New System.Drawing.Size(152, 16)
        Me.rim_ext.TabIndex = 4
        Me.rim_ext.Text = """Расширенные"" цифры"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(160, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(136, 16)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "Направление перевода:"
        '
        'preferens
        '
        Me.preferens.Controls.Add(Me.not_bukva)
        Me.preferens.Location = New System.Drawing.Point(320, 264)
        Me.preferens.Name = "preferens"
        Me.preferens.Size = New System.Drawing.Size(312, 72)
        Me.preferens.TabIndex = 20
        Me.preferens.TabStop = False
        Me.preferens.Text = "Настройки"
        '
        'not_bukva
        '
        Me.not_bukva.Location = New System.Drawing.Point(8, 16)
        Me.not_bukva.Name = "not_bukva"
        Me.not_bukva.Size = New System.Drawing.Size(280, 24)
        Me.not_bukva.TabIndex = 0
        Me.not_bukva.Text = "Заменить цифры-буквы - цифрами. A = [10]"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(638, 343)
        Me.Controls.Add(Me.preferens)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.sysvybor2)
        Me.Controls.Add(Me.sysvybor1)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.vvod2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.vvod1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MainMenu1
        Me.Name = "Form1"
        Me.Text = "Системы счисления"
        CType(Me.sysvybor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sysvybor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tochnost, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.preferens.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
