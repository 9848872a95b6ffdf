' Form whose designer part supplies the msg text box for a waiting message.
Public Class waitWindow
End Class
