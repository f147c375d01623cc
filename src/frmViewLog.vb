' The log viewer window: frmcViewMain holds a reference to one.
Public Class frmViewLog
    Inherits System.Windows.Forms.Form
End Class
