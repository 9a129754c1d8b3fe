Partial Public Class frmTAG2 : Inherits System.Windows.Forms.Form
#Region "    Windows Designer Code  "
#End Region
End Class
