Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Ship Type Fields"
#End Region

End Class
