Public Class Form1Tests
    Implements IDisposable

    ' xunit makes a new instance, so a new shown Form1, for each test.
    Private ReadOnly form As New Form1

    Public Sub New()
        form.Show()
    End Sub

    ' Mono takes a disposed form's window off the display only once its messages are handled.
    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        Application.DoEvents()
    End Sub

    ' Clicks the buttons named and returns what the display shows.
    Private Function Press(ByVal ParamArray buttons() As String) As String
        For Each name As String In buttons
            CType(form.Controls(name), Button).PerformClick()
        Next
        Return form.Controls("txtDisplay").Text
    End Function

    <Fact>
    Public Sub StartsAndOffEndsTheProgram()
        ' The program lays out its window as this form is laid out.
        Dim off As Control = form.Controls("btnOff")
        Dim x As Integer = off.Left + off.Width \ 2
        Dim y As Integer = off.Top + off.Height \ 2
        Dispose()
        Dim program As Process = Process.Start("mono", """" & GetType(Form1).Assembly.Location & """")
        Try
            ' A click that comes just as the window is mapped can be lost, so xdotool waits a second.
            Dim click As Process = Process.Start("xdotool", "search --sync --name ""^Calculator II$"" sleep 1 mousemove --window %1 " & x & " " & y & " click 1")
            Assert.True(click.WaitForExit(30000))
            Assert.True(program.WaitForExit(10000))
        Finally
            If Not program.HasExited Then program.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub DigitsAndDotBuildANumberThatTheFirstKeyStarts()
        Assert.Equal("0", Press())
        Assert.Equal("1.5", Press("btn1", "btnDot", "btn5"))
        Assert.Equal("7", Press("btnPlus", "btn7"))
        Assert.Equal("3", Press("btnClear", "btn3"))
    End Sub

    <Fact>
    Public Sub OperatorsChainAndEqualsHandsOnItsResult()
        Assert.Equal("5", Press("btn2", "btnPlus", "btn3", "btnTimes"))
        Assert.Equal("20", Press("btn4", "btnEqual"))
        Assert.Equal("4", Press("btnDivide", "btn5", "btnEqual"))
        form.Controls("txtDisplay").Text = "10"
        Assert.Equal("7", Press("btnMinus", "btn3", "btnEqual"))
        ' A result shown where the decimal separator is a comma is read back whole by the next operator.
        Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Try
            Assert.Equal("1.5", Press("btnClear", "btn1", "btnDivide", "btn2", "btnEqual", "btnPlus", "btn1", "btnEqual"))
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    <Fact>
    Public Sub ClearForgetsTheOperandAndOperator()
        Assert.Equal("0", Press("btn9", "btnPlus", "btn9", "btnClear"))
        Assert.Equal("4", Press("btn4", "btnEqual"))
    End Sub

End Class
