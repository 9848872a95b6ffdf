' Label used by the App's GraphLabelForm to show a graph's label.
Public Class gLabel
    Inherits Label
End Class
