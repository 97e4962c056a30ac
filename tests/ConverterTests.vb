Public Class ConverterTests

    <Fact>
    Public Sub ConvertFahrenheitToCelcius()

        Using Form As New Converter
            Form.Show()
            Form.TxtFahrenheit.Text = "212"
            Form.Button1.PerformClick()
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
    Public Sub EmptyBoxThrowsInvalidCast()

        Using Form As New Converter
            Form.Show()
            Assert.Throws(Of InvalidCastException)(Sub() Form.Button1.PerformClick())
        End Using

    End Sub

End Class
