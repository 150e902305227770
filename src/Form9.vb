' Holds no code of its own; the designer part fills the recipe list.
Public Class Form9

End Class
