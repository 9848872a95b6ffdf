' Strand data in the same per-bar array layout as the rebar structure, with its own strain, stress
' and temperature arrays. Copies share the arrays.
Public Structure sectionStrand
    Dim Ra() As Double
    Dim X(), Y() As Double
    Dim E0() As Double
    Dim kPl() As Double
    Dim HomFact() As Double
    Dim numarm As Integer
    Dim fyd() As Double
    Dim epu() As Double
    Dim sp0() As Double
    Dim Temp() As Double
    Dim fpd() As Double
    Dim ep0() As Double
    Dim law() As MaterialLaw
End Structure
