Imports System
Imports System.Timers
Imports System.Media
Imports System.Windows.Media.Animation


Partial Public Class MainWindow
    Inherits System.Windows.Window


End Class
