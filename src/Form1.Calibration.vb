Imports System.Text

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>Bytes 0 to 8 of the calibration are the product's own; the program's settings start here.</summary>
    Private Const CalibrationStart As Integer = 9
    ''' <summary>The calibration is bytes 0 to CalibrationEnd - 1 of the product's EEPROM.</summary>
    Private Const CalibrationEnd As Integer = 525

    ''' <summary>One control of the calibration: Size bytes at Offset, high first, holding its value times Scale.</summary>
    Private Structure CalibrationItem
        Dim Control As Control
        Dim Offset As Integer
        Dim Size As Integer
        Dim Scale As Decimal
    End Structure

    ''' <summary>Adds Item after the last one of the layout. A check box is one byte, 0 or 1.</summary>
    Private Sub AddCalibrationItem(ByVal Layout As List(Of CalibrationItem), ByVal Item As Control, ByVal Size As Integer, ByVal Scale As Decimal)
        Dim Entry As New CalibrationItem With {.Control = Item, .Offset = CalibrationStart, .Size = Size, .Scale = Scale}
        If Layout.Count > 0 Then Entry.Offset = Layout(Layout.Count - 1).Offset + Layout(Layout.Count - 1).Size
        Layout.Add(Entry)
    End Sub

    ''' <summary>
    ''' The layout of the calibration: each control's offset follows from its place in this list.
    ''' RPM rows: rpm / 100 in one byte. Every other control: tenths where it shows one decimal;
    ''' two bytes (signed where the control goes below zero) where the stored value does not fit
    ''' one byte: so angles take two bytes, % one.
    ''' </summary>
    Private Function CalibrationLayout() As List(Of CalibrationItem)
        Dim Layout As New List(Of CalibrationItem)
        For Each Row As ClassDrawMap In New ClassDrawMap() {Ign1Tps3Rpm, Ign1Tps2Rpm, Ign1Tps1Rpm, Ign2Tps3Rpm, Ign2Tps2Rpm, Ign2Tps1Rpm,
                                                          Pv1Rpm, Pv2Rpm, Pv3Rpm, Pv4Rpm, Pv5Rpm, SolTps3Rpm, SolTps2Rpm, SolTps1Rpm}
            For I As Integer = 1 To Row.Rpm.Length - 1
                AddCalibrationItem(Layout, Row.Rpm(I), 1, 0.01D)
            Next
        Next
        Dim Values As New List(Of Control)
        For Each Row As ClassDrawMap In New ClassDrawMap() {Ign1Tps3Angle, Ign1Tps2Angle, Ign1Tps1Angle, Ign2Tps3Angle, Ign2Tps2Angle, Ign2Tps1Angle}
            Values.AddRange(Row.Angle.Skip(1))
        Next
        For Each Row As ClassDrawMap In New ClassDrawMap() {Pv1Angle, Pv2Angle, Pv3Angle, Pv4Angle, Pv5Angle, SolTps3Pw, SolTps2Pw, SolTps1Pw}
            Values.AddRange(Row.Pv.Skip(1))
        Next
        Values.AddRange(New Control() {NrIgnPointsMap1, NrIgnPointsMap2, IgnMapSw, IgnMap, StaticAngle, Advance, Advance1, Advance2,
            Advance3, Advance4, DelayComp,
            PvMap1Points, PvMap2Points, PvMap3Points, PvMap4Points, PvMap5Points, PvMapSw, PvMap, PowerUpTest, PvClosePosition,
            PvOpenPosition, PvDeviation,
            PowerJet2Enable, DutySolenoidEnable, PowerJet2OnRpm, PowerJet2OffRpm, PowerJet2OnTps, PowerJet2OffTps,
            PulsesPerRev, RevLimit, ShiftLight, TctMode, TpsEnable, TpsClose, TpsOpen, SmartShift, ShiftKillTime,
            PowerJet1OnRpm, PowerJet1OffRpm, PowerJet1OnTps, PowerJet1OffTps, LowLevelStop, HighLevelStop})
        For Each Item As Control In Values
            If TypeOf Item Is CheckBox Then
                AddCalibrationItem(Layout, Item, 1, 1)
            Else
                Dim Box As NumericUpDown = CType(Item, NumericUpDown)
                Dim Scale As Decimal = CDec(10 ^ Box.DecimalPlaces)
                AddCalibrationItem(Layout, Item, If(Box.Minimum < 0 OrElse Box.Maximum * Scale > 255, 2, 1), Scale)
            End If
        Next
        Return Layout
    End Function

    ''' <summary>
    ''' The calibration as text: 525 bytes, address 0 first, two upper-case hex digits each. Bytes
    ''' 0-8, and those that no setting uses, are "00".
    ''' </summary>
    Public Function CollectCalibration() As String
        Dim Data(CalibrationEnd - 1) As Byte
        For Each Item As CalibrationItem In CalibrationLayout()
            Dim Value As Integer
            If TypeOf Item.Control Is CheckBox Then
                Value = If(CType(Item.Control, CheckBox).Checked, 1, 0)
            Else
                Value = CInt(Math.Round(CType(Item.Control, NumericUpDown).Value * Item.Scale))
            End If
            For Ix As Integer = Item.Size - 1 To 0 Step -1
                Data(Item.Offset + Ix) = CByte(Value And &HFF)
                Value >>= 8
            Next
        Next
        Dim Text As New StringBuilder
        For Each Value As Byte In Data
            Text.Append(Value.ToString("X2"))
        Next
        Return Text.ToString()
    End Function

    ''' <summary>
    ''' Sets every control of the calibration from the text of CollectCalibration; bytes 0-8 are
    ''' ignored. Text that is not 525 hex bytes throws before any control changes; a value beyond a
    ''' control's range (an erased product reads &amp;HFF) is shown as the nearest one it takes.
    ''' </summary>
    Public Sub ShowCalibration(ByVal Text As String)
        Dim Data(CalibrationEnd - 1) As Byte
        For Ix As Integer = 0 To CalibrationEnd - 1
            Data(Ix) = ConvertStrToDec(Text.Substring(Ix * 2, 2))
        Next
        For Each Item As CalibrationItem In CalibrationLayout()
            Dim Value As Integer = 0
            For Ix As Integer = 0 To Item.Size - 1
                Value = Value * 256 + Data(Item.Offset + Ix)
            Next
            If TypeOf Item.Control Is CheckBox Then
                CType(Item.Control, CheckBox).Checked = (Value <> 0)
            Else
                Dim Box As NumericUpDown = CType(Item.Control, NumericUpDown)
                If Box.Minimum < 0 AndAlso Value >= 1 << (8 * Item.Size - 1) Then Value -= 1 << (8 * Item.Size)
                Box.Value = Math.Min(Math.Max(Value / Item.Scale, Box.Minimum), Box.Maximum)
            End If
        Next
    End Sub

    ''' <summary>Two hex digits as the byte they stand for.</summary>
    Public Function ConvertStrToDec(ByVal HexDigits As String) As Byte
        Return Convert.ToByte(HexDigits, 16)
    End Function

    ''' <summary>The index just after the first Marker in Text from Start on; throws where there is none.</summary>
    Public Function GetDataPosition(ByVal Text As String, ByVal Marker As String, ByVal Start As Integer) As Integer
        Dim Ix As Integer = Start
        Do While Text.Substring(Ix, Marker.Length) <> Marker
            Ix += 1
        Loop
        Return Ix + Marker.Length
    End Function

    ''' <summary>The number of characters from Position up to the next space; throws where there is none.</summary>
    Public Function GetDataLength(ByVal Text As String, ByVal Position As Integer) As Integer
        Dim Length As Integer = 0
        Do While Text.Substring(Position + Length, 1) <> " "
            Length += 1
        Loop
        Return Length
    End Function

    ''' <summary>
    ''' Shows a .zee file of the older layout: "00:405 ", "01:PDCI-44V ", "02:" and the
    ''' 16-character description, "03:" and the calibration text. Broken text throws, and Open
    ''' reports it as incompatible data.
    ''' </summary>
    Public Sub ConvertOldZee(ByVal Text As String)
        Dim Position As Integer = GetDataPosition(Text, "00:", 0)
        If Text.Substring(Position, GetDataLength(Text, Position)) <> "405" Then
            Throw New FormatException("Incompatible data!")
        End If
        Position = GetDataPosition(Text, "02:", Position)
        Dim Description As String = Text.Substring(Position, 16)
        ShowCalibration(Text.Substring(GetDataPosition(Text, "03:", Position + 16)))
        TextBoxDescription.Text = Description
    End Sub

End Class
