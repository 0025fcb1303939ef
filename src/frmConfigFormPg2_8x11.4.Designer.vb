Partial Class frmConfigFormPg2_8x11
    Inherits System.Windows.Forms.Form

End Class
