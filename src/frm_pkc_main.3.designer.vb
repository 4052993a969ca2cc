Partial Class frm_pkc_main
    Inherits System.Windows.Forms.Form

End Class
