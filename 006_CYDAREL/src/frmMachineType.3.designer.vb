Partial Class frmMachineType
    Inherits System.Windows.Forms.Form

End Class
