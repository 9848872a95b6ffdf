' Pairs the compressive and tensile resultants with the neutral-axis depth, the strains, the
' curvature and a convergence flag.
Public Structure finalResultant
    Dim ncf As resultant
    Dim ntf As resultant
    Dim yn As Double
    Dim epsc As Double
    Dim epss As Double
    Dim epsReb As Double
    Dim epsStr As Double
    Dim curv As Double
    Dim conv As Boolean
End Structure
