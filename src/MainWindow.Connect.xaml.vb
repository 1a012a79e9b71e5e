Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Media.Animation
Imports System.Windows.Shapes
Imports System.Windows.Markup
Imports System.IO

Partial Public Class MainWindow
    Inherits Window
    Implements IComponentConnector

    '''<summary>
    '''Connect: hands each element named in MainWindow.xaml to its field, by the id that the
    '''markup compiler gives it.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Sub System_Windows_Markup_IComponentConnector_Connect(ByVal connectionId As Integer, ByVal target As Object) Implements System.Windows.Markup.IComponentConnector.Connect
        ' Each branch sets one field and returns, so one call assigns at most one field; CType
        ' throws if the markup element for that id is not of the cast type.
        If (connectionId = 1) Then
            ' Loaded reads LayoutRoot's ActualWidth to compute Limit, so this field must be set
            ' before Loaded runs.
            Me.LayoutRoot = CType(target, Global.System.Windows.Controls.Canvas)
            Return
        End If
        If (connectionId = 2) Then
            ' Accelerator and the decelerate timer move this panel's Canvas.Left, and Fuelometer
            ' turns that value into the fuel needle angle.
            Me.SpeedsterStackPanel = CType(target, Global.System.Windows.Controls.StackPanel)
            Return
        End If
        If (connectionId = 3) Then
            Me.SpeedGaugeNeedle = CType(target, Global.System.Windows.Controls.Viewbox)
            Return
        End If
        If (connectionId = 4) Then
            Me.EmptyZone = CType(target, Global.System.Windows.Shapes.Path)
            Return
        End If
        If (connectionId = 5) Then
            Me.FuelGaugeNeedle = CType(target, Global.System.Windows.Controls.Viewbox)
            Return
        End If
        If (connectionId = 6) Then
            Me.RWheelTreads = CType(target, Global.System.Windows.Controls.Viewbox)
            Return
        End If
        ' ConnectCheck fails on any id and field pair here that differs from the generated
        ' Connect.
        If (connectionId = 7) Then
            Me.FWheelThings = CType(target, Global.System.Windows.Controls.Viewbox)
            Return
        End If
        ' Only an id outside 1 to 7 reaches this line.
        Me._contentLoaded = True
    End Sub

End Class
