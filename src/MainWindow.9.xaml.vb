Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Media.Animation
Imports System.Windows.Threading

Partial Public Class MainWindow
    Inherits System.Windows.Window

End Class
