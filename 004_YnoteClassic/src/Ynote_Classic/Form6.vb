' Declares the Form6 class, which has no members or handlers of its own.
Namespace Ynote_Classic
Public Class Form6

End Class
End Namespace
