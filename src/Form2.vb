' Holds no logic; the about window's three labels come from its designer half.
Public Class Form2

End Class
