Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Media.Animation
Imports System.Windows.Shapes
Imports System.Windows.Markup
Imports System.IO

Partial Public Class MainWindow
    Inherits Window
    Implements IComponentConnector


End Class
