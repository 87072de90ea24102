Namespace CalculadoraBasica
Public Class Form1Tests

    ' Shows a new Form1, clicks the buttons whose captions spell keys, and reads lblScreen.
    Private Shared Function Press(keys As String) As String
        Using form As New Form1()
            form.Show()
            For Each key As Char In keys
                FindButton(form, key).PerformClick()
            Next
            Return form.Controls("lblScreen").Text
        End Using
    End Function

    Private Shared Function FindButton(parent As Control, caption As String) As Button
        For Each c As Control In parent.Controls
            If TypeOf c Is Button AndAlso c.Text = caption Then Return c
            Dim inner = FindButton(c, caption)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    <Fact>
    Public Sub DigitsAndPointShowWhatWasTyped()
        Assert.Equal("12.5", Press("12.5"))
        ' A second point is ignored, and a point typed first reads as 0.
        Assert.Equal("1.5", Press("1..5"))
        Assert.Equal("5", Press(".+5="))
    End Sub

    <Fact>
    Public Sub EqualsShowsTheResult()
        Assert.Equal("15.5", Press("12.5+3="))
        ' The point is read as a decimal point whatever the culture.
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Try
            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
            Assert.Equal("3", Press("1.5*2="))
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    <Fact>
    Public Sub ClearShowsZeroAndStartsAfresh()
        Assert.Equal("0", Press("12C"))
        Assert.Equal("3", Press("12C3"))
    End Sub

    <Fact>
    Public Sub OperatorRules()
        Assert.Equal("-2", Press("7-9="))
        Assert.Equal("10", Press("2.5*4="))
        Assert.Equal("Infinity", Press("5/0="))
        ' No right operand: it stays 0.
        Assert.Equal("5", Press("5+="))
        ' No operator: ejecutoCalculo matches no case and gives 0.
        Assert.Equal("0", Press("7="))
        ' A second operator replaces the first and keeps the left operand.
        Assert.Equal("2", Press("5+-3="))
        ' A second operator after a number works out the pending one first.
        Assert.Equal("20", Press("2+3*4="))
        ' After =, the next calculation starts from 0, not from the result.
        Assert.Equal("4", Press("2+3=+4="))
    End Sub
End Class
End Namespace
