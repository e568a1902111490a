Partial Public Class ComputerList
    Inherits System.Windows.Forms.Form

#Region "Designer"

#End Region

End Class
