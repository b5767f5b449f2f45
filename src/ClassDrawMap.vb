''' <summary>
''' One row of a map, made by Form1.CreateMapLine: the controls of the row are in Rpm, Angle or Pv,
''' indexed from 1 to the row's point count.
''' </summary>
Public Class ClassDrawMap

    ''' <summary>The distance between two columns of a map, in pixels.</summary>
    Public Const ColumnWidth As Integer = 60

    Public Rpm() As NumericUpDown
    Public Angle() As NumericUpDown
    Public Pv() As NumericUpDown

    ''' <summary>Puts the point numbers 1 to Count above the columns of a row.</summary>
    Public Sub DrawPointLabel(ByVal Box As GroupBox, ByVal X As Integer, ByVal Y As Integer, ByVal Count As Integer)
        For I As Integer = 1 To Count
            Dim PointLabel As New Label
            PointLabel.AutoSize = True
            PointLabel.Location = New Point(X + (I - 1) * ColumnWidth, Y)
            PointLabel.Text = I.ToString()
            Box.Controls.Add(PointLabel)
        Next
    End Sub

End Class
