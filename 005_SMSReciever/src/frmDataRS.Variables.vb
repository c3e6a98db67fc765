Option Strict Off
Option Explicit On

Partial Public Class frmDataRS
    Inherits System.Windows.Forms.Form
#Region "Variables"
#End Region

End Class
