Partial Public Class MainWindow
    Inherits System.Windows.Window

#Region "WPF Property Defenitions"

#End Region


End Class
