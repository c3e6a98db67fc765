Partial Class frmDataImportExport
    Inherits System.Windows.Forms.Form

    Friend WithEvents chkICreditsTrans As System.Windows.Forms.CheckBox
    Friend WithEvents chkIMisc As System.Windows.Forms.CheckBox
End Class
