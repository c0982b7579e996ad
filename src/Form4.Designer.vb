Partial Class Form4
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Является обязательной для конструктора форм Windows
    Private components As System.ComponentModel.IContainer

    'Примечание : следующая процедура является обязательной для конструктора форм Windows
    'Для ее изменения используйте конструктор форм Windows.  
    'Не изменяйте ее в редакторе исходного кода.
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label1.Location = New System.Drawing.Point(64, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(584, 32)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Описание программы"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(312, 512)
        Me.Button1.Name = "Button1"
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "OK"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(8, 48)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(680, 456)
        Me.TextBox1.TabIndex = 2
        Me.TextBox1.Text = "Программа ""Системы счисления"" предназначена для перевода целых и дробных чисел и" & _
        "з одной позиционной системы счисления с неотрицательными целочисленными основан" & _
        "иями в другую." & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "Диапазон значений систем счисления:" & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "Исходная система" & _
        " счисления - от 2 до 36 включительно." & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "Нужная система счисления - от 2 до 99999 включительно." & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "Цифры выше 9" & _
        " обозначаются латинскими буквами от A до Z. Регистр вводимого числа не имеет зна" & _
        "чения. В итоговом числе цифры-буквы отображаются в верхнем регистре. Если систем" & _
        "а счисления получаемого числа больше 36, то цифры числа, больше ""35"" отображаютс" & _
        "я в скобках. Например A=[10]. В программе есть кнопка, позволяющая вообще отключ" & _
        "ать отображение букв и показывать только скобочные ""цифры""." & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "Диапазон чисел -10" & _
        "^28(10) - +10^28(10)" & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "Есть возможность указания точности выводимого дроб" & _
        "ного числа (для бесконечных периодических дробей). По умолчанию стоит ""0"" знако" & _
        "в после запятой." & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "Возможна проверка в виде обратного перевода - кно" & _
        "пка ""обратно"". Если система полученного числа больше 36 или включена опция ""отк" & _
        "лючения букв-цифр"", то обратная проверка не производится." & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "При перев" & _
        "оде отрицательных чисел знак сохраняется." & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "Дробная часть отделяетс" & _
        "я от целой как точкой так и запятой. Программа не допускает ввода более одной де" & _
        "сятичной точки/запятой. К итоговому числу всегда добавляется точка." & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "Программа не" & _
        " допускает ввода недопустимых символов а также недопустимых цифр, которых не може" & _
        "т быть в данной системе счисления. Например цифры 3 не может быть в числе которое" & _
        " задано в двоичной системе счисления, а цифры ""J"" не может быть в 17-ричной систе" & _
        "ме счисления." & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "При переводе целой части чисел, которая больше 10^15" & _
        " (в десятичном эквиваленте) и при переводе дробной части чисел, которая больше 1" & _
        "0^-15 (в десятичном эквиваленте) возможны погрешности." & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "Также в программу встр" & _
        "оен ""Римский блок"". Он предназначен для перевода чисел из арабской системы счисл" & _
        "ения в римскую систему счисления. Обратный перевод пока не реализован. ""Расширен" & _
        "ные римские цифры"" пока не поддерживаются. Когда включена галочка ""римского бло" & _
        "ка"", работает только данный перевод." & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "Программа ""Системы счисления"" напис" & _
        "ана в среде Visual Stidio.NET 2003 на языке Visual Basic.NET а марте-апреле 2007 " & _
        "года. Программа начала дорабатываться в сентябре 2008 года." & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "Для работы програм" & _
        "мы необходим Microsoft .NET Framework от 1.1. Ссылка - http://www.microsoft.com/n" & _
        "et/Download.aspx" & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "Без установленного пакета .NET Framework программа не работает." & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "Программа постоянн" & _
        "о улучшается и модернизируется. Скачать новые версии Вы можете на http://www.num" & _
        "sys.example/progs/ss.shtml" & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "Все пожелания и замечания по программе Вы можете пр" & _
        "исылать на author@numsys.example. ICQ 12345678" & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "Программа может распространяться со" & _
        "вершенно свободно." & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "Если вам понравилась программа, то вы можете переслать мн" & _
        "е некоторое количество денег на Webmoney: E000000000000, R000000000000, Z000000000" & _
        "000 или на Яndex-Деньги: 41001000000000." & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "Иван."
        '
        'Form4
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(694, 540)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "Form4"
        Me.Text = "Описание программы"
        Me.ResumeLayout(False)

    End Sub

End Class
