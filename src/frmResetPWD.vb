Public Class frmResetPWD
    ' MASTER › पासवर्ड बदला. The start (frmSplash) asks for no password, so there is none to change here.

End Class
