Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Controls Declaration"

#End Region

End Class
