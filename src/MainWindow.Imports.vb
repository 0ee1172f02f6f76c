Imports Microsoft.Win32
Imports System.Windows
Imports System.Windows.Shapes
Imports System.Windows.Controls
Imports System.IO
Imports System.Windows.Media.Effects
Imports System.Windows.Threading

Partial Public Class MainWindow
    Inherits Window
End Class
