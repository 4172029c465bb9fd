Public Class frmOddOut
    Inherits exerciseform
End Class
