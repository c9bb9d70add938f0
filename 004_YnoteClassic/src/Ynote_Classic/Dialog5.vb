' Declares class Dialog5 in Ynote_Classic; this declaration adds no members.
Namespace Ynote_Classic
Public Class Dialog5

End Class
End Namespace
