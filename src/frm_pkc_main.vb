Imports pkc.CPkc12BL

Partial Public Class frm_pkc_main
    Inherits System.Windows.Forms.Form

#Region "Variable"



#End Region

End Class
