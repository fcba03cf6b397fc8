Partial Public Class frm_WelletraTool
    Inherits System.Windows.Forms.Form

End Class
