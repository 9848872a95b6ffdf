' Stores a fibre length lungh and an Xb value as two Doubles.
Public Structure fiberLen
    Dim lungh As Double
    Dim Xb As Double
End Structure
