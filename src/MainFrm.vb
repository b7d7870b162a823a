Namespace Battleship
Partial Public Class MainFrm
    Inherits Form
#Region "Declarations"

#End Region 'Declarations
End Class
End Namespace
