Partial Class mdi_Config
    Inherits System.Windows.Forms.Form

    'internal components
End Class
