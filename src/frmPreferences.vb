Public Class frmPreferences

End Class
