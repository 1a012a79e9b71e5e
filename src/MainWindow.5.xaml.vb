Imports System.Windows.Media.Animation
Imports System.Windows.Shapes
Imports System.Windows
Imports System.Windows.Controls


Partial Public Class MainWindow
    Inherits Window

End Class
