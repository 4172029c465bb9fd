Public Class frmOptions
    Inherits exerciseform
End Class
