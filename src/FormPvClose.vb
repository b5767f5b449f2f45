''' <summary>Test Close: FormPvOpen, moving the PV to Form1's close position.</summary>
Public Class FormPvClose

    Protected Overrides Function TestPosition() As Integer
        Return Form1.PvClosePosition.Value
    End Function

End Class
