' Stress-strain law selector; the explicit values 0 to 6 keep stored codes stable.
Public Enum MaterialLaw
    Parabola_Rectangle = 0
    Bilinear_Asymm = 1
    Bilinear_Rebar = 2
    Bilinear_Strand = 3
    Fragile_Tension = 4
    Steel_Fire = 5
    Timber = 6
End Enum
