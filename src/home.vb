'the game's home (menu) screen
Public Class home

End Class
