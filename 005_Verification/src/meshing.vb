' Holds one private mesh parameter that only code inside this module can see.
Public Module meshing
    Private meshParam As Double
End Module
