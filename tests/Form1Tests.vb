<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Each test drives the main window as a user would: fill in the controls, press a button, read
' the result box and the status line Tablo.
Public Class Form1Tests

    ''' <summary>
    ''' Builds and shows a main window with the given source text, source base, target base and
    ''' number of fractional digits; the caller owns the form and disposes it, which is why every
    ''' test wraps it in Using. The four values are set only after Show, once Load has run.
    ''' </summary>
    Private Shared Function Opened(ByVal text As String, ByVal from As Integer, ByVal [to] As Integer, ByVal digits As Integer) As Form1
        Dim f As New Form1()
        f.Show() ' Load runs init(), which fills the digit list
        f.TextBox1.Text = text
        f.sysvybor1.Value = from
        f.sysvybor2.Value = [to]
        f.tochnost.Value = digits
        Return f
    End Function

    ''' <summary>
    ''' Worked cases: hex 1A is 16+10 = 26 = 11010 and .8 is 8/16 = 0.5 = .100 at three digits;
    ''' "-10,5" shows a comma accepted as the point; "-0" loses its sign and keeps the trailing
    ''' point even with zero digits.
    ''' </summary>
    <Theory>
    <InlineData("1a.8", 16, 2, 3, "11010.100")>
    <InlineData("-10,5", 10, 2, 1, "-1010.1")>
    <InlineData("-0", 10, 2, 0, "0.")>
    Public Sub Convert_gives_the_number_in_the_target_base(ByVal text As String, ByVal from As Integer, ByVal [to] As Integer, ByVal digits As Integer, ByVal expected As String)
        ' A successful conversion must report done and leave proverka enabled so the result can be
        ' converted back.
        Using f = Opened(text, from, [to], digits)
            f.Button1.PerformClick()
            Assert.Equal(expected, f.TextBox3.Text)
            Assert.Equal("Готово!", f.Tablo.Text)
            Assert.True(f.proverka.Enabled)
        End Using
    End Sub

    ''' <summary>
    ''' Every rejected input must leave the result box empty and proverka disabled, whichever check
    ''' fails; mixing a point and a comma gets its own message, separate from repeating either one.
    ''' </summary>
    <Theory>
    <InlineData("12#", 10, "Недопустимый символ <#> в числе!")>
    <InlineData("19", 8, "При системе счисления <8> в этом числе не может быть цифры <9>!")>
    <InlineData("1.9", 8, "При системе счисления <8> в этом числе не может быть цифры <9>!")>
    <InlineData("1.2.3", 10, "Более одной десятичной точки в числе!")>
    <InlineData("1,2,3", 10, "Более одной десятичной точки в числе!")>
    <InlineData("1.2,3", 10, "Вы уж определитесь - чем Вы обозначаете точку - точкой или запятой")>
    Public Sub Bad_input_is_reported_and_disables_back_conversion(ByVal text As String, ByVal from As Integer, ByVal message As String)
        Using f = Opened(text, from, 2, 0)
            f.Button1.PerformClick()
            Assert.Equal(message, f.Tablo.Text)
            Assert.Equal("", f.TextBox3.Text)
            Assert.False(f.proverka.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Large_numbers_warn_and_overflow_beyond_10_pow_28()
        ' 10^16 in base 10 to base 10 still comes out exact, yet it draws the precision warning
        ' rather than the done message.
        Using f = Opened("1" & New String("0"c, 16), 10, 10, 0)
            f.Button1.PerformClick()
            Assert.Equal("ВНИМАНИЕ! Возможна погрешность в последних цифрах целой части числа!", f.Tablo.Text)
            Assert.Equal("1" & New String("0"c, 16) & ".", f.TextBox3.Text)

            ' 10^30 lies past the 10^28 limit, so the same form now shows the overflow message and
            ' nothing in the result box.
            f.TextBox1.Text = "1" & New String("0"c, 30)
            f.Button1.PerformClick()
            Assert.Equal("Переполнение: в десятичном эквиваленте число больше 10^28!", f.Tablo.Text)
            Assert.Equal("", f.TextBox3.Text)
            Assert.False(f.proverka.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Digits_above_35_or_with_not_bukva_are_bracketed_and_cannot_go_back()
        ' 1599 = 39*40 + 39, so base 40 needs two digits above 35, each written as its number in
        ' brackets.
        Using f = Opened("1599", 10, 40, 0)
            f.Button1.PerformClick()
            Assert.Equal("[39][39].", f.TextBox3.Text)
            Assert.False(f.proverka.Enabled)

            f.TextBox1.Text = "255.5"
            f.sysvybor2.Value = 16
            f.tochnost.Value = 1
            ' not_bukva brackets digits even where letters exist: 255 = 15*16 + 15 and 0.5*16 = 8,
            ' giving [15][15].[8] at one fractional digit.
            f.not_bukva.Checked = True
            f.Button1.PerformClick()
            Assert.Equal("[15][15].[8]", f.TextBox3.Text)
            Assert.False(f.proverka.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Back_swaps_the_bases_and_returns_the_input()
        Using f = Opened("1A.8", 16, 2, 1)
            f.Button1.PerformClick()
            Assert.Equal("11010.1", f.TextBox3.Text)
            ' proverka swaps the two bases and converts back, so the hex source returns as "1A.8"
            ' in the result box.
            f.proverka.PerformClick()
            Assert.Equal(2D, f.sysvybor1.Value)
            Assert.Equal(16D, f.sysvybor2.Value)
            Assert.Equal("1A.8", f.TextBox3.Text)

            ' Only the value change happens here, with no click, so proverka's state must follow
            ' sysvybor2 by itself.
            f.sysvybor2.Value = 40 ' the swap could not put 40 into sysvybor1
            Assert.False(f.proverka.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Clear_empties_both_boxes()
        Using f = Opened("#", 10, 2, 0)
            f.Button1.PerformClick()
            ' The "#" error is still on the status line and "x" is written straight into the
            ' result box, so clear must both empty boxes it did not fill and reset the status to
            ' done.
            f.TextBox3.Text = "x"
            f.clear.PerformClick()
            Assert.Equal("", f.TextBox1.Text)
            Assert.Equal("", f.TextBox3.Text)
            Assert.Equal("Готово!", f.Tablo.Text)
        End Using
    End Sub

    <Theory>
    <InlineData("1994", "MCMXCIV", "Готово!")>
    <InlineData("40000", "M ( 40 шт.) ", "Готово!")>
    <InlineData("19a", "", "Недопустимый символ в числе!")>
    <InlineData("99999999999", "", "Переполнение: число слишком большое!")>
    Public Sub Roman_block_turns_arabic_into_roman(ByVal text As String, ByVal expected As String, ByVal message As String)
        ' The target base starts at 40, so when Roman mode is left again proverka has to stay
        ' disabled.
        Using f = Opened("", 16, 40, 2)
            f.Rim_check.Checked = True
            ' Or over the five flags fails the check if any single control is still enabled in
            ' Roman mode.
            Assert.False(f.sysvybor1.Enabled Or f.sysvybor2.Enabled Or f.proverka.Enabled Or f.tochnost.Enabled Or f.not_bukva.Enabled)
            Assert.Equal("Введите арабское число:", f.vvod1.Text)
            Assert.Equal("Римское число:", f.vvod2.Text)

            f.TextBox1.Text = text
            f.Button1.PerformClick()
            Assert.Equal(expected, f.TextBox3.Text)
            Assert.Equal(message, f.Tablo.Text)

            ' Leaving Roman mode must restore the controls and the arabic-input label.
            f.Rim_check.Checked = False
            Assert.True(f.sysvybor1.Enabled And f.sysvybor2.Enabled And f.tochnost.Enabled And f.not_bukva.Enabled)
            Assert.False(f.proverka.Enabled) ' the target base 40 cannot become the source
            Assert.Equal("Введите число:", f.vvod1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Roman_block_turns_roman_into_arabic()
        Using f = Opened("MCMXCIV", 10, 2, 0)
            f.Rim_check.Checked = True
            ' RadioButton2 switches the block to roman-to-arabic, which changes the input label.
            f.RadioButton2.Checked = True
            Assert.Equal("Введите римское число: (знаки: MDCLXVI)", f.vvod1.Text)
            f.TextBox1.Text = "MCMXCIV"
            f.Button1.PerformClick()
            ' The arabic result keeps a leading space.
            Assert.Equal(" 1994", f.TextBox3.Text)

            f.Rim_check.Checked = False
            Assert.True(f.proverka.Enabled) ' the target base 2 can become the source
        End Using
    End Sub

    <Theory>
    <InlineData(GetType(Form2))>
    <InlineData(GetType(Form3))>
    <InlineData(GetType(Form4))>
    Public Sub Help_dialog_closes_with_OK(ByVal type As Type)
        ' Each dialog is created by type; Find with False searches only the form's own top-level
        ' controls, and indexing (0) throws if Button1 is absent.
        Using f = CType(Activator.CreateInstance(type), Form)
            Dim ok = CType(f.Controls.Find("Button1", False)(0), Button)
            ' The click runs from Shown because ShowDialog blocks until the dialog closes.
            AddHandler f.Shown, Sub()
                                    ok.PerformClick()
                                    If f.DialogResult <> DialogResult.OK Then f.Close() ' keeps a broken button from hanging the run
                                End Sub
            ' ShowDialog returns the DialogResult the OK button left on the form.
            Assert.Equal(DialogResult.OK, f.ShowDialog())
        End Using
    End Sub

End Class
