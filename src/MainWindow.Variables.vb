Partial Public Class MainWindow
    Inherits System.Windows.Window
    Implements System.Windows.Markup.IComponentConnector

#Region "Variables declaration"
#End Region

End Class
