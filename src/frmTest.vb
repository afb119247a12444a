Public Class frmTest

End Class
