''' <summary>
''' A class body declaring no members, fields or event handlers.
''' </summary>
Public Class frm_diagnostics

End Class
