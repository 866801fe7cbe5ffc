Partial Class frm_spread_designer
    Inherits System.Windows.Forms.Form

End Class
