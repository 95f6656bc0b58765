Partial Public NotInheritable Class PIA_0_MAIN
    Inherits System.Windows.Forms.Form

    Public WithEvents LbMain As System.Windows.Forms.Label
End Class
