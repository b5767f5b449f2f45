<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Dim memoryImage As Bitmap

    Dim bW As UInt32
    Dim rxSize As UInt32
    Dim txSize As UInt32

#Region "IgnitionControls"

    ''' <summary>
    ''' The points of each ignition map row: the most that NrIgnPointsMap1 and NrIgnPointsMap2 take.
    ''' </summary>
    Public Const NrOfIgnControls As Int32 = 12

    ''' <summary>
    ''' Each TPS band is a pair of curves, Rpm and Angle. Both maps list Tps3 first.
    ''' </summary>
    Public Ign1Tps3Rpm As ClassDrawMap
    Public Ign1Tps2Rpm As ClassDrawMap
    Public Ign1Tps1Rpm As ClassDrawMap
    Public Ign1Tps3Angle As ClassDrawMap
    Public Ign1Tps2Angle As ClassDrawMap
    Public Ign1Tps1Angle As ClassDrawMap

    Public Ign2Tps3Rpm As ClassDrawMap
    Public Ign2Tps2Rpm As ClassDrawMap
    Public Ign2Tps1Rpm As ClassDrawMap
    Public Ign2Tps3Angle As ClassDrawMap
    Public Ign2Tps2Angle As ClassDrawMap
    Public Ign2Tps1Angle As ClassDrawMap

#End Region

    ''' <summary>The points of each PV map row.</summary>
Public Const NrOfPvControls As Int32 = 8

#Region "PVControls"

    ''' <summary>
    ''' Five power-valve maps, each an Rpm and Angle pair. They line up with CheckBoxPvMap1 to
    ''' CheckBoxPvMap5 and PvMap1Points to PvMap5Points.
    ''' </summary>
    Public Pv1Rpm As ClassDrawMap
    Public Pv1Angle As ClassDrawMap
    Public Pv2Rpm As ClassDrawMap
    Public Pv2Angle As ClassDrawMap
    Public Pv3Rpm As ClassDrawMap
    Public Pv3Angle As ClassDrawMap
    Public Pv4Rpm As ClassDrawMap
    Public Pv4Angle As ClassDrawMap
    Public Pv5Rpm As ClassDrawMap
    Public Pv5Angle As ClassDrawMap

#End Region

    ''' <summary>The points of each solenoid map row.</summary>
Public Const NrOfSolControls As Int32 = 8

#Region "SolenoidControls"

    ''' <summary>
    ''' Three solenoid TPS bands, each an Rpm and Pw pair. They line up with CheckBoxSol1 to
    ''' CheckBoxSol3 and GroupBoxSolenoidTps1 to GroupBoxSolenoidTps3.
    ''' </summary>
    Public SolTps3Rpm As ClassDrawMap
    Public SolTps3Pw As ClassDrawMap
    Public SolTps2Rpm As ClassDrawMap
    Public SolTps2Pw As ClassDrawMap
    Public SolTps1Rpm As ClassDrawMap
    Public SolTps1Pw As ClassDrawMap

#End Region

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

End Class
