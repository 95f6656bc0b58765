Partial Class PIA_0_MAIN
    Inherits System.Windows.Forms.Form

End Class
