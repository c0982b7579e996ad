Partial Class Form3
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
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(312, 536)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 24)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "OK"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label1.Location = New System.Drawing.Point(88, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(520, 32)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "О системах счисления"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(8, 48)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(688, 480)
        Me.TextBox1.TabIndex = 3
        Me.TextBox1.Text = "Общие сведения о позиционных системах счисления и правила перевода из одной систе" & _
        "мы в другую" & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "Общие сведения." & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "Системой счи" & _
        "сления называется совокупность приемов наименования и записи чисел. В любой сист" & _
        "еме счисления для представления чисел выбираются некоторые символы (их называют " & _
        "цифрами), а остальные числа получаются в результате каких-либо операций над цифр" & _
        "ами данной системы счисления." & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "Системы счисления подразделяются на позицио" & _
        "нные, непозиционные и смешанные." & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "В позиционных системах счисления один и то" & _
        "т же числовой знак (цифра) в записи числа имеет различные значения в зависимости" & _
        " от того места (разряда), где он расположен." & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "Число единиц какого-либо разряда, объединяем" & _
        "ых в единицу более старшего разряда, называют основанием позиционной системы сч" & _
        "исления. Если количество таких цифр равно P, то система счисления называется P-и" & _
        "чной. Основание системы счисления совпадает с количеством цифр, используемых для" & _
        " записи чисел в этой системе счисления." & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "Для записи чисел системы счисления с основа" & _
        "нием до 36 включительно в качестве цифр используются арабские цифры (0, 1, 2, 3," & _
        " 4, 5, 6, 7, 8, 9) и затем буквы латинского алфавита (a, b, c, d, e, f, g, h, i, j" & _
        ", k, l, m, n, o, p, q, r, s, t, u, v, w, x, y, z). При этом, a = 10, b = 11 и т. д" & _
        "." & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "Принцип перевода числа из одной системы счисления в другую." & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "В программе использован" & _
        " двойной перевод - сначала из исходной системы счисления в десятичную, а затем и" & _
        "з десятичной системы счисления в нужную. Если исходная и нужная система счисления" & _
        " одинаковы, то перевод происходит и в данном случае, что позволяет провести пров" & _
        "ерку программы и выявить погрешности при переводе больших чисел. " & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "Ниже указаны прин" & _
        "ципы перевода, которые использует программа:" & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "- При пере" & _
        "воде чисел из системы счисления с основанием P в десятичную систему счисления не" & _
        "обходимо пронумеровать разряды целой части справа налево, начиная с нулевого, и " & _
        "в дробной части, начиная с разряда сразу после запятой слева направо (начальный " & _
        "номер -1). Затем вычислить сумму произведений соответствующих значений разрядов " & _
        "на основание системы счисления в степени, равной номеру разряда. Это и есть пред" & _
        "ставление исходного числа в десятичной системе счисления." & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "Для понимания эт" & _
        "от абзац нужно пояснить примером:" & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "1216,04 (8) = 1*8^3+2*8^2+1*8^1+6*8^0+4*8^-2 = 512+128+8" & _
        "+6+0,0625 = 654,0625 (10) " & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "- При переводе чисел из десятичной системы счисления в с" & _
        "истему с основанием P > 1 обычно используют следующий алгоритм:" & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "1) если переводится целая часть чи" & _
        "сла, то она делится на P, после чего запоминается остаток от деления. Полученное" & _
        " частное вновь делится на P, остаток запоминается. Процедура продолжается до тех" & _
        " пор, пока частное не станет равным нулю. Остатки от деления на P выписываются в" & _
        " порядке, обратном их получению." & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "2) если переводится дробная часть числа, то она ум" & _
        "ножается на P, после чего целая часть запоминается и отбрасывается. Вновь получе" & _
        "нная дробная часть умножается на P и т.д. Процедура продолжается до тех пор, пок" & _
        "а дробная часть не станет равной нулю. Целые части выписываются после двоичной з" & _
        "апятой в порядке их получения. Результатом может быть либо конечная, либо периоди" & _
        "ческая двоичная дробь. Поэтому, когда дробь является периодической, приходится о" & _
        "брывать умножение на каком-либо шаге и довольствоваться приближенной записью исх" & _
        "одного числа в системе с основанием P."
        '
        'Form3
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(702, 564)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "Form3"
        Me.Text = "О системах счисления"
        Me.ResumeLayout(False)

    End Sub

End Class
