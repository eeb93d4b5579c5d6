Partial Public Class frmLead_Manager
    Inherits System.Windows.Forms.Form

End Class
