' Converts a number typed into TextBox1 from one base to another, with the bases taken from
' sysvybor1 and sysvybor2, or between Arabic and Roman numerals when Rim_check is ticked; the
' result goes to TextBox3 and a status message to Tablo. Button1 runs osnova, which hands off to
' rim in Roman mode. Otherwise osnova validates the text with proverka_simvolov and proverka_cifr,
' builds Decimal values for the integer and fractional parts, and writes them out digit by digit
' in the target base. The check subs report through the shared fields priznak and simvol, and init
' must run on load to fill the digit lists before any conversion. The proverka button feeds the
' last result back in with the two bases swapped.
Option Compare Text
Option Explicit On

Imports system.convert
Imports System.Math

Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'Этот вызов является обязательным для конструктора форм Windows.Forms.
        InitializeComponent()

        'Добавьте все инициализирующие действия после вызова InitializeComponent()

    End Sub

    ''' <summary>
    ''' chislo1 is the working copy of the input with any leading minus removed; chislo2 keeps the
    ''' last formatted result, which proverka_Click copies back into TextBox1.
    ''' </summary>
    Public chislo1 As String
    Public chislo2 As String
    Public sys1 As Decimal
    Public sys2 As Decimal
    ''' <summary>
    ''' A character's position in spisok minus one gives its digit value ("A" is 10, "Z" is 35); the
    ''' trailing "." and "," sit at values 36 and 37, so they pass the character check but are never
    ''' written as digits. All three lists are filled by init.
    ''' </summary>
    Public spisok As String
    Public spisok_rim1 As String
    Public spisok_rim2 As String
    ''' <summary>
    ''' proverka_simvolov and proverka_cifr set priznak to 1 on the first bad character and store
    ''' that character in simvol; callers read both right after the call.
    ''' </summary>
    Public priznak As Byte
    Public znak As String
    ''' <summary>
    ''' popolam is the 1-based position of the single decimal separator, or 0 when there is none;
    ''' chislo_1 and chislo_2 hold the integer and fractional digit strings split at it.
    ''' </summary>
    Public popolam As Integer
    Public chislo_1 As String
    Public chislo_2 As String
    Public x As Double
    Public y As Double
    Public simvol As String
    Public perepolnenie As Byte
    Public chis1 As Decimal
    Public chis2 As Decimal

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        osnova()
    End Sub

    ''' <summary>
    ''' Each early exit writes a message to Tablo and disables proverka, so a failed result can't be
    ''' sent back through the round trip.
    ''' </summary>
    Sub osnova()
        If Rim_check.Checked = True Then
            rim()
            Exit Sub
        End If

        Tablo.Text = "Думаю..."
        TextBox3.Text = ""
        znak = ""
        chislo1 = TextBox1.Text
        chislo1 = Trim(chislo1)
        chislo2 = ""
        ' proverka is enabled up front and switched off again by any failure or by output that
        ' osnova couldn't read back.
        proverka.Enabled = True
        perepolnenie = 0

        ' Only a single leading minus is recognised; it is kept in znak and re-attached to the
        ' output, so the conversion itself works on the magnitude.
        If Mid(chislo1, 1, 1) = "-" Then
            chislo1 = Mid(chislo1, 2)
            znak = "-"
        End If

        proverka_simvolov(chislo1, spisok)

        If priznak = 1 Then
            Tablo.Text = "Недопустимый символ <" & simvol & "> в числе!"
            proverka.Enabled = False
            Exit Sub
        End If

        ' The inner InStr finds the first point (0 if none), and the outer search starts just past
        ' it, so a nonzero result means a second point; with no point the whole string is searched
        ' and 0 comes back.
        If InStr((InStr(chislo1, ".") + 1), chislo1, ".") <> 0 Then
            Tablo.Text = "Более одной десятичной точки в числе!"
            proverka.Enabled = False
            Exit Sub
        End If

        If InStr((InStr(chislo1, ",") + 1), chislo1, ",") <> 0 Then
            Tablo.Text = "Более одной десятичной точки в числе!"
            proverka.Enabled = False
            Exit Sub
        End If

        If InStr(chislo1, ".") <> 0 And InStr(chislo1, ",") <> 0 Then
            Tablo.Text = "Вы уж определитесь - чем Вы обозначаете точку - точкой или запятой"
            proverka.Enabled = False
            Exit Sub
        End If

        ' After the checks above, at most one of the two InStr results is nonzero, so the sum is
        ' the separator's position. For "12.5" it is 3, giving "12" and "5"; for ".5" it is 1,
        ' giving "0" and "5"; "12." leaves an empty fraction, which adds nothing.
        popolam = InStr(chislo1, ".") + InStr(chislo1, ",")

        Select Case popolam

            Case 0 ' точки нет
                chislo_1 = chislo1
                chislo_2 = "0"

            Case 1 ' точка в начале
                chislo_1 = "0"
                chislo_2 = Mid(chislo1, 2)

            Case Is > 1 ' точка где-то дальше
                chislo_1 = Strings.Left(chislo1, popolam - 1)
                chislo_2 = Mid(chislo1, popolam + 1)

        End Select

        sys1 = sysvybor1.Value
        sys2 = sysvybor2.Value

        ' Each part is checked against the source base separately; an empty part passes because
        ' the loop never runs.
        proverka_cifr(chislo_1, sys1)

        If priznak = 1 Then
            Tablo.Text = "При системе счисления <" & LTrim(Str(sys1)) & "> в этом числе не может быть цифры <" & simvol & ">!"
            proverka.Enabled = False
            Exit Sub
        End If

        proverka_cifr(chislo_2, sys1)

        If priznak = 1 Then
            Tablo.Text = "При системе счисления <" & LTrim(Str(sys1)) & "> в этом числе не может быть цифры <" & simvol & ">!"
            proverka.Enabled = False
            Exit Sub
        End If

        ' From here on, any runtime error, such as a Decimal overflow while summing digits, jumps
        ' to label 1 and is reported as overflow.
        On Error GoTo 1

        chis1 = 0
        For x = 1 To Len(chislo_1)
            ' Each digit is weighted by sys1 raised to its place, e.g. "1F" in base 16 gives 1*16
            ' + 15*1 = 31. Because ^ yields Double, every term passes through Double arithmetic.
            chis1 = chis1 + (InStr(spisok, Mid(chislo_1, x, 1), CompareMethod.Text) - 1) * ((sys1) ^ (Len(chislo_1) - x))
        Next

        ' The flag only changes the final status message; the result is still produced.
        If chis1 > 10 ^ 15 Then
            perepolnenie = 1 ' установили флаг
        End If

        chis2 = 0
        For x = 1 To Len(chislo_2)
            ' Fraction digits use negative powers, so "8" after the point in base 16 adds 8/16 =
            ' 0.5.
            chis2 = chis2 + (InStr(spisok, Mid(chislo_2, x, 1), CompareMethod.Text) - 1) * ((sys1) ^ (-x))
        Next
        ' Bracketed output, forced by not_bukva or needed above base 36, can't be parsed by
        ' osnova, so the round-trip button is disabled.
        If not_bukva.Checked = True Then
            proverka.Enabled = False
        End If
        If sys2 > 36 Then
            proverka.Enabled = False
        End If

        chislo_1 = ""

        ' Repeated division by sys2 yields digits from least to most significant, each prepended.
        ' For 10 into base 2, the remainders are 0, 1, 0 while chis1 falls to 5, 2, 1. The loop
        ' stops once chis1 is below sys2, leaving 1 as the top digit, so the result is "1010".
        Do
            y = chis1 Mod sys2
            chis1 = Int(chis1 / sys2)
            simvol = Mid(spisok, y + 1, 1)
            ' Digit values above 35 would otherwise map onto the "." and "," at the end of spisok,
            ' or onto nothing, so they are written in decimal inside brackets; 40 in base 50
            ' becomes "[40]".
            If not_bukva.Checked = True Or y > 35 Then
                simvol = "[" + LTrim(Str(y)) + "]"
            End If
            chislo_1 = simvol & chislo_1
        Loop While chis1 - sys2 >= 0

        ' The quotient left after the loop is the leading digit. It is skipped when zero, so 5 in
        ' base 10 gives "5" rather than "05", while an input of 0 still yields "0" from the loop
        ' body.
        simvol = Mid(spisok, chis1 + 1, 1)
        If not_bukva.Checked = True Or chis1 > 35 Then
            simvol = "[" + LTrim(Str(chis1)) + "]"
        End If
        If chis1 <> 0 Then
            chislo_1 = simvol & chislo_1
        End If
        chislo_2 = ""
        ' Each pass multiplies by sys2 and takes the integer part as the next digit, for exactly
        ' tochnost digits with no rounding; 0.5 into base 2 gives "1" followed by zeros.
        For x = 0 To tochnost.Value - 1 Step 1
            y = Int(chis2 * sys2)
            chis2 = (chis2 * sys2) - y
            simvol = Mid(spisok, y + 1, 1)
            If not_bukva.Checked = True Or y > 35 Then
                simvol = "[" + LTrim(Str(y)) + "]"
            End If
            chislo_2 = chislo_2 & simvol
        Next
        ' With tochnost at 1, a lone "0" fraction is dropped to give "12."; longer runs of zeros
        ' are kept.
        If chislo_2 = "0" Then
            chislo_2 = ""
        End If
        chislo2 = znak & chislo_1 & "." & chislo_2

        ' A negative input whose result is plain zero would otherwise show as "-0.".
        If chislo2 = "-0." Then
            chislo2 = "0."
        End If

        TextBox3.Text = chislo2

        Select Case perepolnenie

            Case 1
                Tablo.Text = "ВНИМАНИЕ! Возможна погрешность в последних цифрах целой части числа!"

            Case 2
                Tablo.Text = "ВНИМАНИЕ! Возможна погрешность в последних цифрах дробной части!"

            Case 0
                Tablo.Text = "Готово!"

        End Select
        Exit Sub
1:
        Tablo.Text = "Переполнение: в десятичном эквиваленте число больше 10^28!"
        proverka.Enabled = False
    End Sub

    ''' <summary>
    ''' A character is rejected when its digit value (position in spisok minus one) is not below the
    ''' base. With CompareMethod.Text, "g" in base 16 has value 16, so it fails and is stored
    ''' upper-cased in simvol. The sys1 parameter shadows the field of the same name.
    ''' </summary>
    Sub proverka_cifr(ByVal a As String, ByVal sys1 As Double)
        priznak = 0
        For y As Integer = 1 To Len(a)
            If InStr(spisok, Mid(a, y, 1), CompareMethod.Text) - 1 >= sys1 Then
                priznak = 1
                simvol = UCase(Mid(a, y, 1))
                Exit For
            End If
        Next
    End Sub
    ''' <summary>
    ''' The spisok parameter shadows the field, which lets rim pass its own lists. Case is ignored,
    ''' so lowercase letters are found too.
    ''' </summary>
    Sub proverka_simvolov(ByVal a As String, ByVal spisok As String)
        priznak = 0
        For y As Integer = 1 To Len(a)
            If InStr(spisok, Mid(a, y, 1), CompareMethod.Text) = 0 Then
                priznak = 1
                simvol = Mid(a, y, 1)
                Exit For
            End If
        Next
    End Sub
    ''' <summary>
    ''' Form1_Load calls this; osnova and rim depend on these lists being filled before the first
    ''' click.
    ''' </summary>
    Sub init()
        spisok = "0123456789ABCDEFGHIJKLMNOPQRSTUVWXYZ.,"
        spisok_rim1 = "0123456789"
        spisok_rim2 = "MDCLXVImdclxvi"
    End Sub

    ''' <summary>
    ''' RadioButton1 chooses the direction. The sub shares chislo1 and chislo2 with osnova, and any
    ''' runtime error lands at lb1.
    ''' </summary>
    Private Sub rim()
        On Error GoTo lb1
        Dim Lres As Integer
        Dim ArChis As Integer, YN As Double
        Dim m3, m2, m1, m0 As Double
        Dim Lbyl, Lznak, Lpred As Integer

        Tablo.Text = "Думаю..."

        TextBox3.Text = ""
        sysvybor1.Value = 10
        chislo1 = TextBox1.Text
        chislo2 = ""
        ' With RadioButton1, only decimal digits are accepted; otherwise only Roman letters, in
        ' either case.
        If RadioButton1.Checked = True Then
            proverka_simvolov(chislo1, spisok_rim1)
        Else
            proverka_simvolov(chislo1, spisok_rim2)
        End If

        If priznak = 1 Then
            Tablo.Text = "Недопустимый символ в числе!"
            Exit Sub
        End If

        Select Case RadioButton1.Checked

            Case False

                ' Each letter's value is added in turn, and a letter worth less than the next one
                ' is taken back twice; Option Compare Text makes lowercase letters match too.
                Lres = 0
                For YN = 1 To (Len(chislo1))
                    Lbyl = Lres
                    Select Case Mid(chislo1, YN, 1)
                        Case "M"
                            Lres = Lres + 1000
                        Case "D"
                            Lres = Lres + 500
                        Case "C"
                            Lres = Lres + 100
                        Case "L"
                            Lres = Lres + 50
                        Case "X"
                            Lres = Lres + 10
                        Case "V"
                            Lres = Lres + 5
                        Case "I"
                            Lres = Lres + 1
                    End Select
                    ' IV gives 1 + 5 - 2 * 1 = 4.
                    Lznak = Lres - Lbyl
                    If Lznak > Lpred Then
                        Lres = Lres - 2 * Lpred
                    End If
                    Lpred = Lznak
                Next
                chislo2 = Str(Lres)


            Case True

                ' Val parses the digits; a value too large for Integer raises an error caught at
                ' lb1. An empty input gives 0 and an empty result.
                ArChis = Val(chislo1)
                ' The number is split into thousands, hundreds, tens and units. 1994 gives 1, 9, 9
                ' and 4, and the tables below produce "MCMXCIV".
                m3 = Int(ArChis / 1000)
                m2 = Int((ArChis - (m3 * 1000)) / 100)
                m1 = Int((ArChis - (m3 * 1000) - (m2 * 100)) / 10)
                m0 = ArChis - (m3 * 1000) - (m2 * 100) - (m1 * 10)
                ' Fewer than 40 thousands are written as repeated M; 40 or more become one M
                ' followed by the count in parentheses.
                Select Case m3
                    Case Is >= 40
                        chislo2 = "M (" & Str(m3) & " шт.) "
                    Case Is < 40
                        For YN = 1 To m3
                            chislo2 = chislo2 & "M"
                        Next
                End Select

                Select Case m2
                    Case 1
                        chislo2 = chislo2 & "C"
                    Case 2
                        chislo2 = chislo2 & "CC"
                    Case 3
                        chislo2 = chislo2 & "CCC"
                    Case 4
                        chislo2 = chislo2 & "CD"
                    Case 5
                        chislo2 = chislo2 & "D"
                    Case 6
                        chislo2 = chislo2 & "DC"
                    Case 7
                        chislo2 = chislo2 & "DCC"
                    Case 8
                        chislo2 = chislo2 & "DCCC"
                    Case 9
                        chislo2 = chislo2 & "CM"
                End Select

                Select Case m1
                    Case 1
                        chislo2 = chislo2 & "X"
                    Case 2
                        chislo2 = chislo2 & "XX"
                    Case 3
                        chislo2 = chislo2 & "XXX"
                    Case 4
                        chislo2 = chislo2 & "XL"
                    Case 5
                        chislo2 = chislo2 & "L"
                    Case 6
                        chislo2 = chislo2 & "LX"
                    Case 7
                        chislo2 = chislo2 & "LXX"
                    Case 8
                        chislo2 = chislo2 & "LXXX"
                    Case 9
                        chislo2 = chislo2 & "XC"
                End Select

                Select Case m0
                    Case 1
                        chislo2 = chislo2 & "I"
                    Case 2
                        chislo2 = chislo2 & "II"
                    Case 3
                        chislo2 = chislo2 & "III"
                    Case 4
                        chislo2 = chislo2 & "IV"
                    Case 5
                        chislo2 = chislo2 & "V"
                    Case 6
                        chislo2 = chislo2 & "VI"
                    Case 7
                        chislo2 = chislo2 & "VII"
                    Case 8
                        chislo2 = chislo2 & "VIII"
                    Case 9
                        chislo2 = chislo2 & "IX"
                End Select
        End Select

        TextBox3.Text = chislo2
        Tablo.Text = "Готово!"
        Exit Sub
lb1:
        Tablo.Text = "Переполнение: число слишком большое!"
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        init()
    End Sub

    ''' <summary>
    ''' End stops the whole application at once.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        End
    End Sub

    ''' <summary>
    ''' The last result becomes the input and the two bases are swapped before converting again, so
    ''' the output can be compared with the original entry.
    ''' </summary>
    Private Sub proverka_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles proverka.Click
        TextBox1.Text = chislo2
        Dim a As Double
        a = sysvybor1.Value
        sysvybor1.Value = sysvybor2.Value
        sysvybor2.Value = a
        osnova()
    End Sub

    ''' <summary>
    ''' Like MenuItem4, MenuItem6 and Label9, this opens another form modally; MenuItem4 and Label9
    ''' show the same form.
    ''' </summary>
    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        Dim Form2 As New Form2()
        Form2.ShowDialog()
    End Sub

    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        Dim Form4 As New Form4()
        Form4.ShowDialog()
    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        Dim Form3 As New Form3()
        Form3.ShowDialog()
    End Sub

    ''' <summary>
    ''' Leaving Roman mode re-enables the base controls, and proverka only when the target base is
    ''' 36 or less. Entering it clears both boxes and sets the prompts for the direction chosen by
    ''' RadioButton1.
    ''' </summary>
    Private Sub Rim_check_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rim_check.CheckedChanged
        Select Case Rim_check.Checked

            Case False

                sysvybor1.Enabled = True
                sysvybor2.Enabled = True
                proverka.Enabled = sysvybor2.Value <= 36
                tochnost.Enabled = True
                vvod1.Text = "Введите число:"
                vvod2.Text = "Получившееся число:"
                not_bukva.Enabled = True

            Case True

                sysvybor1.Enabled = False
                sysvybor2.Enabled = False
                proverka.Enabled = False
                tochnost.Enabled = False
                TextBox1.Text = ""
                TextBox3.Text = ""
                not_bukva.Enabled = False
                Select Case RadioButton1.Checked

                    Case False

                        vvod1.Text = "Введите римское число: (знаки: MDCLXVI)"
                        vvod2.Text = "Арабское число:"

                    Case True

                        vvod1.Text = "Введите арабское число:"
                        vvod2.Text = "Римское число:"

                End Select

        End Select

    End Sub

    ''' <summary>
    ''' The prompts follow the chosen direction only while Roman mode is on.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If Rim_check.Checked = True Then
            vvod1.Text = "Введите арабское число:"
            vvod2.Text = "Римское число:"
        End If
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If Rim_check.Checked = True Then
            vvod1.Text = "Введите римское число: (знаки: MDCLXVI)"
            vvod2.Text = "Арабское число:"
        End If
    End Sub

    Private Sub clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clear.Click
        TextBox1.Text = ""
        TextBox3.Text = ""
        Tablo.Text = "Готово!"
    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click
        Dim Form4 As New Form4()
        Form4.ShowDialog()
    End Sub

    ''' <summary>
    ''' The button is only ever disabled here; the next osnova run or leaving Roman mode enables it
    ''' again.
    ''' </summary>
    Private Sub sysvybor2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sysvybor2.ValueChanged
        If sysvybor2.Value > 36 Then
            proverka.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Bracketed digits can't be read back, so the round trip is switched off until osnova next
    ''' runs.
    ''' </summary>
    Private Sub not_bukva_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles not_bukva.CheckedChanged
        If not_bukva.Checked = True Then
            proverka.Enabled = False
        End If
    End Sub

End Class
