Public Class frmSymbols1
    Inherits exerciseform
End Class
