' Holds SplitButton, the button that the App's main window uses to pick the language.
Public Class SplitControl
    Public Class SplitButton
        Inherits Button
    End Class
End Class
