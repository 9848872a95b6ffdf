' Stores an interaction domain at one axial force Nd as arrays with one entry per domain point.
' The arrays hold moments, angle, compressive and tensile resultants with their coordinates,
' strains, neutral-axis depth, curvature and convergence.
''' <summary>
''' Rappresentazione del dominio in flessione retta e deviata
''' ultima della sezione
''' </summary>
Public Class ultimateDomain
    ''' <summary>
    ''' Valori dell'azione assiale
    ''' </summary>
    Public Nd As Double

    ''' <summary>
    ''' corrisponde al momento ultimo intorno al principale asse x
    ''' mentre y è il secondo momento ultimo
    ''' </summary>
    Public mrx() As Double

    ''' <summary>
    ''' corrisponde al momento ultimo intorno al principale asse y
    ''' mentre x è il secondo momento ultimo
    ''' </summary>
    Public mry() As Double

    ''' <summary>
    ''' All arrays are Nothing on a new instance and must be sized before any point is written.
    ''' </summary>
    Public ang() As Double
    Public nrc() As Double
    Public nrt() As Double
    Public xrc() As Double
    Public yrc() As Double
    Public xrt() As Double
    Public yrt() As Double
    Public EmaxC() As Double
    Public EmaxSteel() As Double
    Public epsReb() As Double
    Public epsStr() As Double
    Public yn() As Double
    Public curv() As Double
    Public conv() As Boolean

End Class
