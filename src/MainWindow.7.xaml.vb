Imports System.IO
Imports System.Windows.Threading

Partial Public Class MainWindow
    Inherits System.Windows.Window

End Class
