' Declares a public class with no members in the Battleship namespace.
Namespace Battleship
Public Class graphics


End Class
End Namespace
