Option Strict On
Option Explicit On


Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Fahrenheit_to_Celcius_Conversion.Converter
        End Sub
    End Class
End Namespace
