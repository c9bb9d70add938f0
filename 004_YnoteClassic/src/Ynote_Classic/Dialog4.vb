' Declares class Dialog4 in Ynote_Classic; this declaration adds no members.
Namespace Ynote_Classic
Public Class Dialog4

End Class
End Namespace
