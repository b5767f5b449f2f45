''' <summary>Calibrate TPS closed: FormCalibrateTpsOpen, storing the reading into Form1's TpsClose.</summary>
Public Class FormCalibrateTpsClose

    Protected Overrides Function CalibratedControl() As NumericUpDown
        Return Form1.TpsClose
    End Function

End Class
