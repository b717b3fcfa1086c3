''' <summary>
''' Checks forms from five other projects of the program. Each test creates a form and shows it so
''' that its load code fills the controls, then compares the control texts. Where a step needs a
''' button, the test presses it through the base class's Click helper.
''' </summary>
Public Class FormTests
    Inherits UiTest

    <Fact>
    Public Sub ScoresAreListedAndProcessed()
        Dim f As New _9_02.Form1()
        f.Show()
        ' Splitting with RemoveEmptyEntries keeps a trailing newline from counting as a row; each
        ' row is a two-digit index, two tabs and a score.
        Dim lines = f.Controls("TextBox1").Text.Split({vbNewLine}, StringSplitOptions.RemoveEmptyEntries)
        Assert.Equal(20, lines.Length)
        Assert.Equal("01." & vbTab & vbTab & "65", lines(0))
        Assert.Equal("20." & vbTab & vbTab & "72", lines(19))
        Click(f, "BtnProcess")
        ' The average is shown to one decimal and the maximum and minimum of the 20 scores as "max
        ' / min".
        Assert.Equal("69.3", f.Controls("LabelAvg").Text)
        Assert.Equal("88 / 51", f.Controls("LabelMaxMin").Text)
    End Sub

    <Fact>
    Public Sub CalculatorWorksEachOperatorAndClears()
        Dim f As New calculator.Form1()
        f.Show()
        Dim display = f.Controls("txtCalc")
        Click(f, "btn_1", "btn_2", "btn_Add", "btn_3", "btn_Equal")
        ' The digits build 12; 12 + 3 shows 15.
        Assert.Equal("15", display.Text)
        ' Equals again adds the first operand to the shown result.
        Click(f, "btn_Equal")
        Assert.Equal("27", display.Text)
        Click(f, "btn_Clear", "btn_9", "btn_Subtract", "btn_1", "btn_2", "btn_Equal")
        ' Clear resets the first operand, so this computes 9 − 12 = −3.
        Assert.Equal("-3", display.Text)
        Click(f, "btn_Clear", "btn_7", "btn_Multiply", "btn_6", "btn_Equal")
        Assert.Equal("42", display.Text)
        Click(f, "btn_Clear", "btn_5", "btn_Divide", "btn_0", "btn_Equal")
        ' Dividing by zero shows "Infinity" instead of raising an error, as floating-point
        ' division does.
        Assert.Equal("Infinity", display.Text)
        Click(f, "btn_Clear")
        Assert.Equal("", display.Text)
        Click(f, "btn_Off")
        ' Off closes the form, which disposes it.
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub DateTimeFieldsShowOneInstant()
        Dim f As New Global.DateTime.Form1()
        f.Show()
        Dim shown = CDate(f.Controls("txtDateTime").Text)
        ' Every field is compared with the same instant parsed from txtDateTime, so the clock
        ' moving between reads cannot fail the test; txtYear2 is the year plus 543.
        Dim expected = {shown.Date, shown.Day, CInt(shown.DayOfWeek), shown.Month, shown.Year, shown.Year + 543, shown.Hour, shown.Minute, shown.Second}
        Dim fields = {"txtToday", "txtDate", "txtDayOfWeek", "txtMonth", "txtYear1", "txtYear2", "txtHour", "txtMinute", "txtSecond"}
        Assert.Equal(expected.Select(Function(v) CStr(v)), fields.Select(Function(n) f.Controls(n).Text))
        ' txtTime may be read up to 2 seconds after that instant.
        Assert.InRange((CDate(f.Controls("txtTime").Text).TimeOfDay - shown.TimeOfDay).TotalSeconds, 0, 2)
    End Sub

    <Fact>
    Public Sub MathResultsAreShown()
        Dim f As New math.Form1()
        f.Show()
        Dim fields = {"txtAbs", "txtCos", "txtSin", "txtPow", "txtLog", "txtRound", "txtSqrt", "txtFloor", "txtCeiling", "txtRemainder"}
        ' Results are compared as displayed text, so default Double formatting matters, for
        ' example 15 significant digits with trailing zeros dropped, as in 1.4142135623731.
        Assert.Equal({"1", "1", "0.841470984807897", "32", "2.30258509299405", "4", "1.4142135623731", "1", "2", "1"},
                     fields.Select(Function(n) f.Controls(n).Text))
    End Sub

    <Fact>
    Public Sub FriendsAreListedAndReturnCloses()
        ' Two records, each with eight quoted fields, written before the form loads the file.
        IO.File.WriteAllText(Drive("Friend/FS.txt"),
            """Somchai"",""Chai"",""3"",""CS"",""0811111111"",""chai1"",""chai@mail.com"",""c.jpg""" & vbCrLf &
            """Suda"",""Da"",""2"",""IT"",""0822222222"",""da2"",""da@mail.com"",""d.jpg""" & vbCrLf)
        Dim f As New Exam9_01.menu4_Display()
        f.Show()
        ' Each listed line keeps fields 1, 2, 5, 6 and 7, tab-separated and ending in CRLF; fields
        ' 3, 4 and 8 are dropped.
        Assert.Equal("Somchai" & vbTab & "Chai" & vbTab & "0811111111" & vbTab & "chai1" & vbTab & "chai@mail.com" & vbCrLf &
                     "Suda" & vbTab & "Da" & vbTab & "0822222222" & vbTab & "da2" & vbTab & "da@mail.com" & vbCrLf,
                     f.Controls("TextBox1").Text)
        Click(f, "BtnReturn")
        Assert.True(f.IsDisposed)
    End Sub
End Class
