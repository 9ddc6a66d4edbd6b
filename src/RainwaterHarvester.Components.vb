Partial Public Class RainwaterHarvester
    Inherits System.Windows.Forms.Form

#Region "Form Components"

#End Region

End Class
