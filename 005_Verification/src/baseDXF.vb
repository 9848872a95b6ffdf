' Holds one netDxf DxfDocument as a Friend module field, so only code in this assembly can reach
' it.
Imports netDxf
Imports netDxf.Entities
Imports netDxf.Tables
Imports netDxf.Collections
Imports netDxf.Units
Imports netDxf.Blocks

Public Module baseDXF
    Friend dxfDoc As DxfDocument
End Module
