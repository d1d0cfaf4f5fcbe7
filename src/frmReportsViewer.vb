Public Class frmReportsViewer

End Class
