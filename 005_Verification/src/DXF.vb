' Holds DXF import settings: a Decimal precision and the DXFimport choice among Generic, Poncad
' and Ellipse.
Imports netDxf

Public Module DXF


    Private M As MO
    Private precision As Decimal

    Public Enum DXFimport

        Generic
        Poncad
        Ellipse

    End Enum

End Module
