Public Class frmTimer

End Class
