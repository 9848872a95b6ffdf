' Adds no members; the designer half gives this form its one TextBox, msg.
Public Class waitWindow
End Class
