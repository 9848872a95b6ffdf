' Represents one series: its kind, what its X axis measures, a start and end, units, the points as
' single-precision PointF pairs and extra key/value pairs stored as dataPair.
''' <summary>
''' rappresents a single Time serie of a given type
''' </summary>
<System.Diagnostics.DebuggerDisplay("Id={ID} Name={name} from {tStart} to {tEnd} in {units}")> <Serializable> Public Class TimeSeries
    Public ID As String
    Public name As String
    Public type As SeriesType
    Public Xvals As XType
    Public tStart As Double
    Public tEnd As Double
    Public units As String
    Public series As List(Of System.Drawing.PointF)
    Public uData As List(Of fileOps.dataPair)
    <Serializable>
    Enum SeriesType As Integer
        Displacement_TH = 0
        Velocity_TH = 1
        Acceleration_TH = 2
        Acceleration_Spectrum_TH = 3
        Displacement_Spectrum_TH = 4
        Lateral_Forces = 5
        Vertical_Forces = 6
        Time_Temperature = 7
        Strength_Temperature = 8
        User = 9
    End Enum
    <Serializable>
    Enum XType As Integer
        Time = 0
        Period = 1
        Frequency = 2
        unk = 100
    End Enum


End Class
