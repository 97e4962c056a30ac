''' <summary>
''' Drives the Converter form through simulated button clicks, checking that 212 and 100 convert
''' each way and that empty or non-numeric boxes stay unchanged.
''' </summary>
Public Class ConverterTests

    <Fact>
    Public Sub ConvertFahrenheitToCelcius()

        Using Form As New Converter
            ' Shown first, since PerformClick raises Click only when the button can be selected,
            ' which needs a visible form.
            Form.Show()
            Form.TxtFahrenheit.Text = "212"
            Form.Button1.PerformClick()
            ' (212 − 32) × 5/9 = 100 exactly, so the expected text has no decimals.
            Assert.Equal("100", Form.TxtCelcius.Text)
        End Using

    End Sub

    <Fact>
    Public Sub ConvertCelciusToFahrenheit()

        Using Form As New Converter
            Form.Show()
            Form.TxtCelcius.Text = "100"
            Form.Button2.PerformClick()
            Assert.Equal("212", Form.TxtFahrenheit.Text)
        End Using

    End Sub

    <Fact>
    Public Sub EmptyOrNonNumericBoxIsLeftUnconverted()

        Using Form As New Converter
            Form.Show()
            Form.TxtCelcius.Text = "abc"
            ' Fahrenheit is empty and Celsius is non-numeric when both buttons are clicked, and
            ' the assertions require neither box to change.
            Form.Button1.PerformClick()
            Form.Button2.PerformClick()
            Assert.Equal("", Form.TxtFahrenheit.Text)
            Assert.Equal("abc", Form.TxtCelcius.Text)
        End Using

    End Sub

End Class
