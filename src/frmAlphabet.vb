Public Class frmAlphabet
    Inherits exerciseform
End Class
