Imports System.Windows.Forms
Public Class Converter

    ''' <summary>
    ''' Converts the Fahrenheit box into the Celsius box, and the Double result is shown at full
    ''' precision, so 100 gives 37.7777777777778.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim F As Double
        Dim C As Double

        ' Implicit Text-to-Double conversion; empty or non-numeric input is
        ' left unconverted.
        If Not IsNumeric(TxtFahrenheit.Text) Then Exit Sub
        F = TxtFahrenheit.Text
        ' VB "/" always yields Double, so 5 / 9 isn't zero; 212 gives 100.
        C = (5 / 9) * (F - 32)
        TxtCelcius.Text = C

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Dim C As Double
        Dim F As Double

        ' Non-numeric Celsius text leaves the Fahrenheit box unchanged.
        If Not IsNumeric(TxtCelcius.Text) Then Exit Sub
        C = TxtCelcius.Text
        ' 1.8 is 9/5; 100 gives 212.
        F = (1.8 * C) + 32
        TxtFahrenheit.Text = F

    End Sub

    ''' <summary>
    ''' Ends the program at once through End, so form closing events are not raised.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        End

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        ' Reports the boxes' current text, which matches a conversion only if neither box was
        ' edited since.
        MessageBox.Show(TxtFahrenheit.Text & " Fahrenheit is " & TxtCelcius.Text & " Celcius")

    End Sub

End Class
