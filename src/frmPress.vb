Public Class frmPress
    Inherits exerciseform
End Class
