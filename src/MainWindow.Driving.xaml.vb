' Drives a side-scrolling scene with the Right arrow key. Each key-down repeat shifts
' SpeedsterStackPanel left by a growing step, spins both wheels, and moves the speed and fuel
' needles. Key-up starts a 100 ms timer that winds the step, the wheel spin and the speed needle
' down together. The fuel needle angle comes from how far the panel has scrolled, scaled in the
' Loaded handler so that 147 degrees matches Limit. Reaching 147 degrees blocks further
' acceleration.
Imports System
Imports System.Media
Imports System.Timers
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Input
Imports System.Windows.Media
Imports System.Windows.Media.Animation
Imports System.Windows.Threading
Partial Public Class MainWindow
    Inherits System.Windows.Window

    ''' <summary>
    ''' The transforms are kept as fields so their angles build up across calls, and the wheel Angle
    ''' grows by WheelsRotation on each step.
    ''' </summary>
    Dim RearWheelRotateTr As New RotateTransform
    Dim FrontWheelRotateTr As New RotateTransform
    Dim SpeedoNeedleRotateTr As New RotateTransform
    Dim FuelNeedleRotateTr As New RotateTransform
    ''' <summary>
    ''' Fuelometer clears this when the fuel needle reaches 147, which switches Accelerator to its
    ''' slowing branch.
    ''' </summary>
    Dim CanMoveForward As Boolean = True
    Dim DecelerateTimer As New DispatcherTimer
    Dim IsDecelerating As Boolean = False
    ''' <summary>
    ''' Makes the TankEmpty storyboard start only once.
    ''' </summary>
    Dim CanStartTankEmpty As Boolean = True

    Public Sub New()
        InitializeComponent()
    End Sub
    Private Sub MainWindow_Initialized(sender As Object, e As EventArgs) Handles Me.Initialized
        AddHandler DecelerateTimer.Tick, AddressOf DecelerateTimer_Tick
        ' The step sizes in Decelerator assume this 100 ms rate.
        DecelerateTimer.Interval = New TimeSpan(0, 0, 0, 0, 100)
    End Sub
    Private Sub MainWindow_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.Key = Key.Right Then
            Accelerator()
        End If
    End Sub
    Private Sub Accelerator()
        ' The position is read fresh on each call because the decelerate timer also moves the
        ' panel.
        StackPanelLeft = Canvas.GetLeft(SpeedsterStackPanel)
        ' Pressing the key again cancels any coast-down, so stepping resumes from the current
        ' Move.
        If IsDecelerating Then
            DecelerateTimer.Stop()
        End If
        If CanMoveForward Then
            ' Move ramps up by 0.45 per key repeat. The check runs before adding, so an overshoot
            ' past MaxMove is clamped on the next call.
            If Move < MaxMove Then
                Move += 0.45
            Else
                Move = MaxMove
            End If
            If WheelsRotation < MaxWheelsRotation Then
                WheelsRotation += 0.2
            Else
                WheelsRotation = MaxWheelsRotation
            End If
            Canvas.SetLeft(SpeedsterStackPanel, StackPanelLeft - Move)
            RearWheelRotateTr.Angle += WheelsRotation
            FrontWheelRotateTr.Angle += WheelsRotation
            Fuelometer()
            Speedometer()

        ElseIf Move > 0 Then
            ' Out of fuel, each held-key repeat removes 0.45 from Move instead of adding it.
            Move -= 0.45
            Canvas.SetLeft(SpeedsterStackPanel, StackPanelLeft - Move)

            ' The wheels and the speed needle wind down along with Move.
            If WheelsRotation > 0 Then
                WheelsRotation -= 0.2
                RearWheelRotateTr.Angle += WheelsRotation
                FrontWheelRotateTr.Angle += WheelsRotation
            End If

            If SpeedoNeedleRotateTr.Angle > 0 Then
                SpeedoNeedleRotateTr.Angle -= SpeedoNeedleRotation
                SpeedGaugeNeedle.RenderTransform = SpeedoNeedleRotateTr
            End If

        Else
            ' Move is no longer positive, so the panel stays put.
            Canvas.SetLeft(SpeedsterStackPanel, StackPanelLeft)
        End If
        RWheelTreads.RenderTransform = RearWheelRotateTr
        FWheelThings.RenderTransform = FrontWheelRotateTr

    End Sub

    Private Sub Speedometer()
        ' The needle climbs 2.7 degrees per call up to 270, about 100 repeats from zero. When
        ' SpeedoNeedleRotation starts at 0, the first call adds nothing and then sets the step.
        If SpeedoNeedleRotateTr.Angle < 270 Then
            SpeedoNeedleRotateTr.Angle += SpeedoNeedleRotation
            SpeedGaugeNeedle.RenderTransform = SpeedoNeedleRotateTr
            If SpeedoNeedleRotation = 0 Then
                SpeedoNeedleRotation = 2.7
            End If
        End If
    End Sub
    Private Sub Fuelometer()
        If FuelNeedleRotateTr.Angle < 147 Then
            ' The panel's left goes negative as it scrolls, hence Math.Abs. With Limit 1470,
            ' FuelChange is 0.1, so a left of -800 gives 80 degrees.
            FuelNeedleRotateTr.Angle = Math.Abs(Canvas.GetLeft(SpeedsterStackPanel) * FuelChange)
            FuelGaugeNeedle.RenderTransform = FuelNeedleRotateTr
            If CanStartTankEmpty AndAlso FuelNeedleRotateTr.Angle > 80 Then
                DirectCast(Resources("TankEmpty"), Storyboard).Begin(Me)
                CanStartTankEmpty = False
            End If
        Else
            ' Full travel has been reached, so acceleration is blocked and the needle is pinned at
            ' 147.
            CanMoveForward = False
            FuelNeedleRotateTr.Angle = 147
        End If
    End Sub
    Private Sub DecelerateTimer_Tick(sender As Object, e As EventArgs)
        StackPanelLeft = Canvas.GetLeft(SpeedsterStackPanel)

        ' Coasting shrinks Move by deceleration each tick, and the timer stops once Move is no
        ' longer positive.
        If Move > 0 Then
            Move -= deceleration
            Canvas.SetLeft(SpeedsterStackPanel, StackPanelLeft - Move)
        Else
            Canvas.SetLeft(SpeedsterStackPanel, StackPanelLeft)
            DecelerateTimer.Stop()
        End If

        If SpeedoNeedleRotateTr.Angle > 0 Then

            SpeedoNeedleRotateTr.Angle -= SpeedoNeedleToZero
            SpeedGaugeNeedle.RenderTransform = SpeedoNeedleRotateTr
        Else
            ' Clamps any overshoot below zero from the previous tick.
            SpeedoNeedleRotateTr.Angle = 0
        End If


        If WheelsRotation > 0 Then
            WheelsRotation -= WheelsRotationToZero
            FrontWheelRotateTr.Angle += WheelsRotation
            RearWheelRotateTr.Angle += WheelsRotation
            RWheelTreads.RenderTransform = RearWheelRotateTr
            FWheelThings.RenderTransform = FrontWheelRotateTr
        End If
    End Sub

    Private Sub MainWindow_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If e.Key = Key.Right Then
            Decelerator()
        End If
    End Sub
    Private Sub MainWindow_Loaded(sender As Object, e As RoutedEventArgs) Handles Me.Loaded
        ' Measured at Loaded, once the layout sizes are known.
        Limit = SpeedsterStackPanel.ActualWidth - (LayoutRoot.ActualWidth * 4) - 200

        FuelChange = 147 / Limit

    End Sub
    Private Sub Decelerator()
        IsDecelerating = True
        ' This reduces to MaxMove / 60 whatever the current Move is. Full speed stops in 60 ticks
        ' (6 s), and half of MaxMove stops in 30 ticks.
        deceleration = Move / (Move * 6 / MaxMove * 10)

        ' This likewise reduces to 270 / 60 = 4.5 degrees per tick.
        SpeedoNeedleToZero = SpeedoNeedleRotateTr.Angle / (SpeedoNeedleRotateTr.Angle * 6 / 270 * 10)


        ' This reduces to MaxWheelsRotation / 60 per tick.
        WheelsRotationToZero = WheelsRotation / (WheelsRotation * 6 / MaxWheelsRotation * 10)

        DecelerateTimer.Start()
    End Sub
End Class
