#Region " Imports "
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
#End Region
Partial Public Class frmTAG2
    Inherits System.Windows.Forms.Form

#Region " Properties "
#Region " Visual Components "
#Region " Main Form Objects "

#End Region
#End Region


#End Region

End Class
