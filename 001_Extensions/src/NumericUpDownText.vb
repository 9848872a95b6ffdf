' NumericUpDown used for the App's numeric text inputs.
Public Class NumericUpDownText
    Inherits NumericUpDown
End Class
