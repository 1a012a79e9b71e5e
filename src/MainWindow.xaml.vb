Imports System.Windows.Controls
Imports System.Windows
Imports System.Windows.Media
Imports System.Windows.Media.Animation
Imports System.Windows.Input 'For KeyEventArgs

Partial Public Class MainWindow
    Inherits Global.System.Windows.Window

    '=========================for LeftBodySpeedsterCarShell
    Private StackPanelLeft As Double 'For moving the car left to right
    ''' <summary>
    ''' Move starts at 0 like every Double field here, so nothing is offset before the first
    ''' assignment.
    ''' </summary>
    Private Move As Double
    ''' <summary>
    ''' A Const is fixed when the code is built and cannot be changed at run time; a new limit needs
    ''' a rebuild.
    ''' </summary>
    Private Const MaxMove As Double = 45
    '========================for the wheels
    Private WheelsRotation As Double 'For Left and Right Direction Wheel Turning
    ''' <summary>
    ''' This is a Const too, so it cannot be tuned at run time.
    ''' </summary>
    Private Const MaxWheelsRotation As Double = 20
    '========================for the guages Needles
    Private SpeedoNeedleRotation As Double
    '========================for Rotating the gauge Needles etc
    ''' <summary>
    ''' Limit and FuelChange start at 0 until assigned.
    ''' </summary>
    Private Limit As Double
    ''' <summary>
    ''' FuelChange is a Double, so it keeps fractions, but not every decimal value exactly. For
    ''' example, adding 0.1 ten times to 0 gives 0.9999999999999999, not 1. After repeated
    ''' fractional steps, an equality test such as FuelChange = Limit can therefore miss, while a
    ''' test with &lt;= or &gt;= still holds.
    ''' </summary>
    Private FuelChange As Double
    ''' <summary>
    ''' The name is lower case, but Visual Basic ignores case, so "Deceleration" anywhere in this
    ''' class means this same field.
    ''' </summary>
    Private deceleration As Double
    ''' <summary>
    ''' SpeedoNeedleToZero and WheelsRotationToZero start at 0 until assigned.
    ''' </summary>
    Private SpeedoNeedleToZero As Double
    ''' <summary>
    ''' These are instance fields, so each MainWindow object keeps its own copies. A second window
    ''' would start again from 0 and would not share these values. WPF elements may only be touched
    ''' on the thread that created them, so a Double read here can only be written to an element on
    ''' that same thread.
    ''' </summary>
    Private WheelsRotationToZero As Double

    ''' <summary>
    ''' The field type is this same class. Inside this class the bare name Window means this field,
    ''' not the WPF Window type, which is why the type is written in full wherever it is needed. The
    ''' field holds Nothing until assigned.
    ''' </summary>
    Friend WithEvents Window As Global.WpfSpeedster.MainWindow
    ''' <summary>
    ''' WithEvents makes each of these fields a property. Assigning a new object moves any Handles
    ''' bindings from the old object to the new one, and assigning Nothing removes them. Friend lets
    ''' any code in the same assembly replace these elements.
    ''' </summary>
    Friend WithEvents LayoutRoot As Global.System.Windows.Controls.Canvas
    ''' <summary>
    ''' Changing the Double field StackPanelLeft does not move this panel by itself. The value takes
    ''' effect only when it is written to a layout property, such as Canvas.Left or a transform on
    ''' the panel. A StackPanel lays out its children one after another, vertically unless its
    ''' Orientation is set to Horizontal, so its children never overlap inside it.
    ''' </summary>
    Friend WithEvents SpeedsterStackPanel As Global.System.Windows.Controls.StackPanel
    ''' <summary>
    ''' A Viewbox holds a single Child and scales it to fit its own size, uniformly by default.
    ''' Sizes and rotation centres set on content inside it are in the child's units, not window
    ''' pixels.
    ''' </summary>
    Friend WithEvents SpeedoFueloMeter As Global.System.Windows.Controls.Viewbox
    ''' <summary>
    ''' System.Windows.Shapes is not imported in this file, so the type is written in full. Inside
    ''' this class the bare name Path means this field.
    ''' </summary>
    Friend WithEvents Path As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' Inside this class the bare name Ellipse means this field. Shapes is not imported, so nothing
    ''' clashes here. If that namespace were imported, the Ellipse type would have to be written
    ''' with its namespace wherever it is needed.
    ''' </summary>
    Friend WithEvents Ellipse As Global.System.Windows.Shapes.Ellipse
    ''' <summary>
    ''' Ellipse, Ellipse_0 and Ellipse_1 are three separate fields. The suffix is simply part of
    ''' each name, and a change to one leaves the others untouched.
    ''' </summary>
    Friend WithEvents Ellipse_0 As Global.System.Windows.Shapes.Ellipse
    ''' <summary>
    ''' Ellipse_1 and Ellipse1 (declared further down) differ only by the underscore, yet they are
    ''' two different fields that can refer to two different shapes.
    ''' </summary>
    Friend WithEvents Ellipse_1 As Global.System.Windows.Shapes.Ellipse
    ''' <summary>
    ''' This is also a Viewbox, so a transform on it acts on the whole scaled needle drawing.
    ''' </summary>
    Friend WithEvents SpeedGaugeNeedle As Global.System.Windows.Controls.Viewbox
    ''' <summary>
    ''' Reading a WithEvents field goes through a generated property getter. Code that touches the
    ''' same element many times in a loop can copy it into a local first, but that local keeps the
    ''' old element if the field is later reassigned.
    ''' </summary>
    Friend WithEvents Path_2 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_3 As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' An Ellipse is drawn to fill its own layout box. With Width 40 and Height 20 it draws an oval
    ''' 40 wide and 20 high, and only equal sides give a circle.
    ''' </summary>
    Friend WithEvents Ellipse_4 As Global.System.Windows.Shapes.Ellipse
    Friend WithEvents Ellipse_5 As Global.System.Windows.Shapes.Ellipse
    Friend WithEvents Ellipse_6 As Global.System.Windows.Shapes.Ellipse
    Friend WithEvents Ellipse_7 As Global.System.Windows.Shapes.Ellipse
    Friend WithEvents Ellipse_8 As Global.System.Windows.Shapes.Ellipse
    Friend WithEvents Path_9 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_10 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_11 As Global.System.Windows.Shapes.Path
    Friend WithEvents Ellipse_12 As Global.System.Windows.Shapes.Ellipse
    Friend WithEvents Ellipse_13 As Global.System.Windows.Shapes.Ellipse
    Friend WithEvents Path_14 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_15 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_16 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_17 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_18 As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' For a Path, Stretch defaults to None, so its geometry is drawn at the coordinates written in
    ''' its Data. Those coordinates are then scaled with the rest of the content by any enclosing
    ''' Viewbox.
    ''' </summary>
    Friend WithEvents SpeedoMCenterPoint As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' A Path's outline comes entirely from its Data geometry. Assigning new Data replaces the
    ''' whole shape, while a Fill or Stroke change only recolours it.
    ''' </summary>
    Friend WithEvents SGrad19 As Global.System.Windows.Shapes.Path
    Friend WithEvents SGrad18 As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' SGrad17, SGrad14 and SGrad11 are Rectangles and every other SGrad field is a Path. Code that
    ''' handles all SGrad fields together must therefore hold them as a shared base type, such as
    ''' Shape or UIElement.
    ''' </summary>
    Friend WithEvents SGrad17 As Global.System.Windows.Shapes.Rectangle
    Friend WithEvents SGrad16 As Global.System.Windows.Shapes.Path
    Friend WithEvents SGrad15 As Global.System.Windows.Shapes.Path
    Friend WithEvents SGrad14 As Global.System.Windows.Shapes.Rectangle
    Friend WithEvents SGrad13 As Global.System.Windows.Shapes.Path
    Friend WithEvents SGrad12 As Global.System.Windows.Shapes.Path
    Friend WithEvents SGrad11 As Global.System.Windows.Shapes.Rectangle
    Friend WithEvents SGrad10 As Global.System.Windows.Shapes.Path
    Friend WithEvents SGrad9 As Global.System.Windows.Shapes.Path
    Friend WithEvents SGrad8 As Global.System.Windows.Shapes.Path
    Friend WithEvents SGrad7 As Global.System.Windows.Shapes.Path
    Friend WithEvents SGrad6 As Global.System.Windows.Shapes.Path
    Friend WithEvents SGrad5 As Global.System.Windows.Shapes.Path
    Friend WithEvents SGrad4 As Global.System.Windows.Shapes.Path
    Friend WithEvents SGrad3 As Global.System.Windows.Shapes.Path
    Friend WithEvents SGrad2 As Global.System.Windows.Shapes.Path
    Friend WithEvents SGrad1 As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' A Path draws nothing unless Fill or Stroke is set, and a Stroke with StrokeThickness 0 adds
    ''' nothing visible either.
    ''' </summary>
    Friend WithEvents FuelGaugeCPoint As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' Visibility.Hidden keeps an element's layout space, while Collapsed gives it zero size.
    ''' Inside a Viewbox, collapsing part of the content can change the measured content size and so
    ''' rescale everything else in that box.
    ''' </summary>
    Friend WithEvents FullZone As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' Among the children of one panel, later children are drawn over earlier ones unless
    ''' Panel.ZIndex is set. A shape that must cover another has to come after it in their shared
    ''' parent or carry a higher ZIndex.
    ''' </summary>
    Friend WithEvents Blockout As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' This is a Viewbox as well, so a rotation on it turns the whole scaled needle drawing.
    ''' </summary>
    Friend WithEvents FuelGaugeNeedle As Global.System.Windows.Controls.Viewbox
    ''' <summary>
    ''' Path_19 and Path_20 are plain Path fields. Nothing in their names says which part of the
    ''' drawing they hold, so they have to be matched to the markup by name.
    ''' </summary>
    Friend WithEvents Path_19 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_20 As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' A shape with a Fill of Nothing ignores mouse hits inside its outline, while a Transparent
    ''' brush draws nothing but still takes them. This matters if a shape lies over an area that
    ''' should receive clicks.
    ''' </summary>
    Friend WithEvents EmptyZone As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' Full and Empty are separate fields from FullZone and EmptyZone. Changing one pair does not
    ''' touch the other.
    ''' </summary>
    Friend WithEvents Full As Global.System.Windows.Shapes.Path
    Friend WithEvents Empty As Global.System.Windows.Shapes.Path
    Friend WithEvents PowerPump As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' The order of these declarations does not show which elements a Viewbox contains. Nesting is
    ''' set by the element tree that these fields point into.
    ''' </summary>
    Friend WithEvents WPFRacer As Global.System.Windows.Controls.Viewbox
    ''' <summary>
    ''' System.Windows.Controls is imported, but inside this class the bare name Image means this
    ''' field, not the Image type. Write Controls.Image or the full name to reach the type.
    ''' </summary>
    Friend WithEvents Image As Global.System.Windows.Controls.Image
    ''' <summary>
    ''' An Image shows nothing and takes no space while its Source is Nothing. Its Stretch defaults
    ''' to Uniform, so a picture keeps its aspect ratio when the slot is resized.
    ''' </summary>
    Friend WithEvents Image_0 As Global.System.Windows.Controls.Image
    Friend WithEvents Image_1 As Global.System.Windows.Controls.Image
    ''' <summary>
    ''' On a Viewbox, a RenderTransform moves or rotates the drawing without changing the space that
    ''' layout gives it. A LayoutTransform changes that space and can shift neighbouring elements in
    ''' a StackPanel.
    ''' </summary>
    Friend WithEvents Exhaust As Global.System.Windows.Controls.Viewbox
    ''' <summary>
    ''' Path1 and Path_1 are two distinct fields, since the underscore is part of the name.
    ''' </summary>
    Friend WithEvents Path1 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_1 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_4 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_5 As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' RenderTransformOrigin is given as fractions of the element's size. On an 80 by 40 Viewbox,
    ''' an origin of 0.5,0.5 places the pivot at 40,20 in its own coordinates, and 0,0 pivots about
    ''' the top left corner.
    ''' </summary>
    Friend WithEvents RearShocks As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_6 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_7 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_8 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_12 As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' Ellipse1 is not Ellipse_1. The two names refer to separate fields and can hold different
    ''' shapes.
    ''' </summary>
    Friend WithEvents Ellipse1 As Global.System.Windows.Shapes.Ellipse
    Friend WithEvents Ellipse_9 As Global.System.Windows.Shapes.Ellipse
    Friend WithEvents Ellipse_10 As Global.System.Windows.Shapes.Ellipse
    Friend WithEvents Ellipse_11 As Global.System.Windows.Shapes.Ellipse
    Friend WithEvents Ellipse_2 As Global.System.Windows.Shapes.Ellipse
    Friend WithEvents Ellipse_3 As Global.System.Windows.Shapes.Ellipse
    Friend WithEvents Ellipse_14 As Global.System.Windows.Shapes.Ellipse
    Friend WithEvents Ellipse_15 As Global.System.Windows.Shapes.Ellipse
    Friend WithEvents Ellipse_16 As Global.System.Windows.Shapes.Ellipse
    Friend WithEvents Ellipse_17 As Global.System.Windows.Shapes.Ellipse
    Friend WithEvents Ellipse_18 As Global.System.Windows.Shapes.Ellipse
    Friend WithEvents Path_13 As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' A RotateTransform Angle is in degrees and turns clockwise on screen. Angle 370 draws the
    ''' same as 10, so a value that keeps growing still renders correctly but keeps getting larger.
    ''' </summary>
    Friend WithEvents RWheelTreads As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_21 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_22 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_23 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_24 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_25 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_26 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_27 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_28 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_29 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_30 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_31 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_32 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_33 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_34 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_35 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_36 As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' Ellipse_36 and Path_36 are two different fields, since the element type is not part of the
    ''' name.
    ''' </summary>
    Friend WithEvents Ellipse_36 As Global.System.Windows.Shapes.Ellipse
    ''' <summary>
    ''' Group is a contextual query keyword in Visual Basic, but it is allowed as a field name.
    ''' Inside a query expression it may need brackets, as [Group], to mean this field.
    ''' </summary>
    Friend WithEvents Group As Global.System.Windows.Controls.Viewbox
    ''' <summary>
    ''' Path_37 and Path_38 are listed after Group and have no type link to it. Whether they sit
    ''' inside that Viewbox is decided by the element tree, not by this list.
    ''' </summary>
    Friend WithEvents Path_37 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_38 As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' The numeric suffixes mostly run as one sequence across Path, Ellipse, Image and Group names,
    ''' as in Path_38, Group_39 and Path_40. Ellipse_36 and Path_36 share a number, so a suffix
    ''' alone does not identify an element.
    ''' </summary>
    Friend WithEvents Group_39 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_40 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_41 As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' A Viewbox's Stretch defaults to Uniform. Setting it to Fill scales width and height
    ''' separately and can distort round shapes, and None shows the content at its own size with no
    ''' scaling.
    ''' </summary>
    Friend WithEvents RWheelBrake As Global.System.Windows.Controls.Viewbox
    ''' <summary>
    ''' A Visual Basic identifier may start with an underscore as long as a letter or digit follows,
    ''' so _12_points_ is a valid field name.
    ''' </summary>
    Friend WithEvents _12_points_ As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' _12_points__42 has a double underscore before its suffix and is a different field from
    ''' _12_points_.
    ''' </summary>
    Friend WithEvents _12_points__42 As Global.System.Windows.Shapes.Path
    Friend WithEvents pointrr As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' RWheelBrakeDots is a Viewbox of its own. Transforms on it do not reach RWheelBrake unless
    ''' one is nested inside the other.
    ''' </summary>
    Friend WithEvents RWheelBrakeDots As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_43 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_44 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_45 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_46 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_47 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_48 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_49 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_50 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_51 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_52 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_53 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_54 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_55 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_56 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_57 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_58 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_59 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_60 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_61 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_62 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_63 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_64 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_65 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_66 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_67 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_68 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_69 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_70 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_71 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_72 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_73 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_74 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_75 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_76 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_77 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_78 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_79 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_80 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_81 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_82 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_83 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_84 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_85 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_86 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_87 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_88 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_89 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_90 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_91 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_92 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_93 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_94 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_95 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_96 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_97 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_98 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_99 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_100 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_101 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_102 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_103 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_104 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_105 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_106 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_107 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_108 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_109 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_110 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_111 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_112 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_113 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_114 As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' Image_115 is an Image among many Paths. Code that treats the neighbouring fields alike can
    ''' only rely on members they share, such as those of FrameworkElement.
    ''' </summary>
    Friend WithEvents Image_115 As Global.System.Windows.Controls.Image
    Friend WithEvents Path_116 As Global.System.Windows.Shapes.Path
    Friend WithEvents Ellipse_117 As Global.System.Windows.Shapes.Ellipse
    ''' <summary>
    ''' RWA3, RWA2 and RWA1 are declared in descending order. Code that walks them by number must
    ''' name them explicitly rather than rely on declaration order.
    ''' </summary>
    Friend WithEvents RearWheelArm As Global.System.Windows.Controls.Viewbox
    Friend WithEvents RWA3 As Global.System.Windows.Shapes.Path
    Friend WithEvents RWA2 As Global.System.Windows.Shapes.Path
    Friend WithEvents RWA1 As Global.System.Windows.Shapes.Path
    Friend WithEvents BreakTing As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_118 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_119 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_120 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_121 As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' A Rectangle fills its own layout box, and RadiusX and RadiusY round its corners. A Width or
    ''' Height of 0 makes it invisible without hiding it.
    ''' </summary>
    Friend WithEvents BlueBrkArm As Global.System.Windows.Shapes.Rectangle
    Friend WithEvents BreakCableConnector As Global.System.Windows.Controls.Viewbox
    Friend WithEvents BCC2 As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' BCC1 is a Rectangle while BCC2 is a Path, so the two do not share geometry members such as
    ''' Data or RadiusX.
    ''' </summary>
    Friend WithEvents BCC1 As Global.System.Windows.Shapes.Rectangle
    Friend WithEvents BreakTing2 As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' BreakTing, BreakTing2 and BreakTing3 share a stem but are a Viewbox, a Path and a Rectangle.
    ''' Each exposes different members.
    ''' </summary>
    Friend WithEvents BreakTing3 As Global.System.Windows.Shapes.Rectangle
    ''' <summary>
    ''' RearWheelGroove2 is declared before RearWheelGroove1. Their inner paths are named RWGB and
    ''' RWG rather than by a shared pattern.
    ''' </summary>
    Friend WithEvents RearWheelGroove2 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents RWGB2 As Global.System.Windows.Shapes.Path
    Friend WithEvents RWGB1 As Global.System.Windows.Shapes.Path
    Friend WithEvents RearWheelGroove1 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents RWG2 As Global.System.Windows.Shapes.Path
    Friend WithEvents RWG1 As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' RearWheelPivot is a Viewbox, so any rotation set on it turns its whole scaled content about
    ''' one centre.
    ''' </summary>
    Friend WithEvents RearWheelPivot As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_122 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_123 As Global.System.Windows.Shapes.Path
    Friend WithEvents Ellipse_124 As Global.System.Windows.Shapes.Ellipse
    Friend WithEvents Ellipse_125 As Global.System.Windows.Shapes.Ellipse
    Friend WithEvents Path_126 As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' RearShockRot is a Viewbox. A transform on it composes with any transform on an element that
    ''' contains it, so the rotations add up.
    ''' </summary>
    Friend WithEvents RearShockRot As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Ellipse_127 As Global.System.Windows.Shapes.Ellipse
    Friend WithEvents Path_128 As Global.System.Windows.Shapes.Path
    Friend WithEvents Ellipse_129 As Global.System.Windows.Shapes.Ellipse
    ''' <summary>
    ''' RBCB3 to RBCB1 and RBCA3 to RBCA1 are declared in descending order, as two runs of three
    ''' paths each.
    ''' </summary>
    Friend WithEvents RearBrakeCircles As Global.System.Windows.Controls.Viewbox
    Friend WithEvents RBCB3 As Global.System.Windows.Shapes.Path
    Friend WithEvents RBCB2 As Global.System.Windows.Shapes.Path
    Friend WithEvents RBCB1 As Global.System.Windows.Shapes.Path
    Friend WithEvents RBCA3 As Global.System.Windows.Shapes.Path
    Friend WithEvents RBCA2 As Global.System.Windows.Shapes.Path
    Friend WithEvents RBCA1 As Global.System.Windows.Shapes.Path
    Friend WithEvents RearBrakeTris As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_130 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_131 As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' BrakeBar is a separate Viewbox from BrakeBar-like names such as BlueBrkArm. Moving one moves
    ''' nothing else unless one is nested inside the other.
    ''' </summary>
    Friend WithEvents BrakeBar As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_132 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_133 As Global.System.Windows.Shapes.Path
    Friend WithEvents RearBreakJoint As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_134 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_135 As Global.System.Windows.Shapes.Path
    Friend WithEvents Group_136 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_137 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_138 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_139 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_140 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_141 As Global.System.Windows.Shapes.Path
    Friend WithEvents Group_142 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_143 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_144 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_145 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_146 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_147 As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' EnergySource is a Viewbox. The Ellipse fields declared after it can be reached directly by
    ''' name, whether or not they sit inside it.
    ''' </summary>
    Friend WithEvents EnergySource As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Ellipse_148 As Global.System.Windows.Shapes.Ellipse
    Friend WithEvents Ellipse_149 As Global.System.Windows.Shapes.Ellipse
    Friend WithEvents Ellipse_150 As Global.System.Windows.Shapes.Ellipse
    Friend WithEvents Ellipse_151 As Global.System.Windows.Shapes.Ellipse
    ''' <summary>
    ''' Opacity on an Ellipse is a dependency property, so an animation from the imported
    ''' System.Windows.Media.Animation namespace, such as a DoubleAnimation, can drive it. While an
    ''' animation holds the property, a plain assignment does not show until the animation is
    ''' removed.
    ''' </summary>
    Friend WithEvents FuelCellGlow As Global.System.Windows.Shapes.Ellipse
    ''' <summary>
    ''' RGrill5 down to RGrill1 are declared in descending order, followed by BodyMain.
    ''' </summary>
    Friend WithEvents Radiator As Global.System.Windows.Controls.Viewbox
    Friend WithEvents RTing As Global.System.Windows.Shapes.Path
    Friend WithEvents RBtm As Global.System.Windows.Shapes.Path
    Friend WithEvents RTop As Global.System.Windows.Shapes.Path
    Friend WithEvents RBodyBlack As Global.System.Windows.Shapes.Path
    Friend WithEvents RGrill5 As Global.System.Windows.Shapes.Path
    Friend WithEvents RGrill4 As Global.System.Windows.Shapes.Path
    Friend WithEvents RGrill3 As Global.System.Windows.Shapes.Path
    Friend WithEvents RGrill2 As Global.System.Windows.Shapes.Path
    Friend WithEvents RGrill1 As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' A stroke inside a Viewbox scales with the content. A StrokeThickness of 2 at a scale of 0.5
    ''' draws about 1 pixel wide.
    ''' </summary>
    Friend WithEvents BodyMain As Global.System.Windows.Shapes.Path
    Friend WithEvents FWheelBdyShine As Global.System.Windows.Shapes.Path
    Friend WithEvents FWheelBdyShdw As Global.System.Windows.Shapes.Path
    Friend WithEvents WheelInterior As Global.System.Windows.Shapes.Path
    Friend WithEvents FrontTireCenter As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' Window1 is a Path, unrelated to the Window field or the WPF Window type despite the similar
    ''' name.
    ''' </summary>
    Friend WithEvents Window1 As Global.System.Windows.Shapes.Path
    Friend WithEvents Window2 As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' This Viewbox scales its content, so a RotateTransform placed on it spins the whole wheel
    ''' drawing about a centre in the Viewbox's own coordinates.
    ''' </summary>
    Friend WithEvents FrontWheel As Global.System.Windows.Controls.Viewbox
    ''' <summary>
    ''' The FW fields mix Ellipses and Paths. These declarations hold no FW15, and Image_153 sits
    ''' where it would fall, so a loop over FW1 to FW17 by name would not find a field for every
    ''' number.
    ''' </summary>
    Friend WithEvents FW17 As Global.System.Windows.Shapes.Ellipse
    Friend WithEvents FW16 As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' Image_153 is an Image listed among the FW shapes. Its Source decides what it shows.
    ''' </summary>
    Friend WithEvents Image_153 As Global.System.Windows.Controls.Image
    Friend WithEvents FW14 As Global.System.Windows.Shapes.Ellipse
    Friend WithEvents FW13 As Global.System.Windows.Shapes.Ellipse
    Friend WithEvents FW12 As Global.System.Windows.Shapes.Ellipse
    Friend WithEvents FW11 As Global.System.Windows.Shapes.Ellipse
    Friend WithEvents FW10 As Global.System.Windows.Shapes.Ellipse
    Friend WithEvents FW9 As Global.System.Windows.Shapes.Ellipse
    Friend WithEvents FW8 As Global.System.Windows.Shapes.Ellipse
    Friend WithEvents FW7 As Global.System.Windows.Shapes.Ellipse
    Friend WithEvents FW6 As Global.System.Windows.Shapes.Ellipse
    Friend WithEvents FW5 As Global.System.Windows.Shapes.Path
    Friend WithEvents FW4 As Global.System.Windows.Shapes.Ellipse
    Friend WithEvents FW3 As Global.System.Windows.Shapes.Ellipse
    Friend WithEvents FW2 As Global.System.Windows.Shapes.Path
    Friend WithEvents FW1 As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' FWheelThings contains further Viewboxes (FWT1 to FWT8), each scaling its own paths. A
    ''' transform on the outer box moves all of them together.
    ''' </summary>
    Friend WithEvents FWheelThings As Global.System.Windows.Controls.Viewbox
    ''' <summary>
    ''' FWT8 down to FWT1 are declared in descending order, and each is followed by two Path fields.
    ''' </summary>
    Friend WithEvents FWT8 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_154 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_155 As Global.System.Windows.Shapes.Path
    Friend WithEvents FWT7 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_156 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_157 As Global.System.Windows.Shapes.Path
    Friend WithEvents FWT6 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_158 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_159 As Global.System.Windows.Shapes.Path
    Friend WithEvents FWT5 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_160 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_161 As Global.System.Windows.Shapes.Path
    Friend WithEvents FWT4 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_162 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_163 As Global.System.Windows.Shapes.Path
    Friend WithEvents FWT3 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_164 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_165 As Global.System.Windows.Shapes.Path
    Friend WithEvents FWT2 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_166 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_167 As Global.System.Windows.Shapes.Path
    Friend WithEvents FWT1 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_168 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_169 As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' WPFRacerLogo is a Viewbox, so its paths scale together with it.
    ''' </summary>
    Friend WithEvents WPFRacerLogo As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_170 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_171 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_172 As Global.System.Windows.Shapes.Path
    Friend WithEvents RearBodyShine As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_173 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_174 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_175 As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' _11_points_ is a valid identifier because a digit follows its leading underscore.
    ''' </summary>
    Friend WithEvents _11_points_ As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_176 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_177 As Global.System.Windows.Shapes.Path
    Friend WithEvents AirVent As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' AirVent and AirVent_178 are distinct Path fields.
    ''' </summary>
    Friend WithEvents AirVent_178 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_179 As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' The VentH boxes are declared here in the order 47 down to 29, then 13 to 28, then 1 to 12.
    ''' The numbers in the names do not follow declaration order.
    ''' </summary>
    Friend WithEvents VentH47 As Global.System.Windows.Controls.Viewbox
    ''' <summary>
    ''' In most of this run each VentH box is followed by two Path fields. Path_218, Path_251 and
    ''' Path_276 add a third and break that pattern.
    ''' </summary>
    Friend WithEvents Path_180 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_181 As Global.System.Windows.Shapes.Path
    Friend WithEvents VentH46 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_182 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_183 As Global.System.Windows.Shapes.Path
    Friend WithEvents VentH45 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_184 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_185 As Global.System.Windows.Shapes.Path
    Friend WithEvents VentH44 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_186 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_187 As Global.System.Windows.Shapes.Path
    Friend WithEvents VentH43 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_188 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_189 As Global.System.Windows.Shapes.Path
    Friend WithEvents VentH42 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_190 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_191 As Global.System.Windows.Shapes.Path
    Friend WithEvents VentH41 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_192 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_193 As Global.System.Windows.Shapes.Path
    Friend WithEvents VentH40 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_194 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_195 As Global.System.Windows.Shapes.Path
    Friend WithEvents VentH39 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_196 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_197 As Global.System.Windows.Shapes.Path
    Friend WithEvents VentH38 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_198 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_199 As Global.System.Windows.Shapes.Path
    Friend WithEvents VentH37 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_200 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_201 As Global.System.Windows.Shapes.Path
    Friend WithEvents VentH36 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_202 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_203 As Global.System.Windows.Shapes.Path
    Friend WithEvents VentH35 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_204 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_205 As Global.System.Windows.Shapes.Path
    Friend WithEvents VentH34 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_206 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_207 As Global.System.Windows.Shapes.Path
    Friend WithEvents VentH33 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_208 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_209 As Global.System.Windows.Shapes.Path
    Friend WithEvents VentH32 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_210 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_211 As Global.System.Windows.Shapes.Path
    Friend WithEvents VentH31 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_212 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_213 As Global.System.Windows.Shapes.Path
    Friend WithEvents VentH30 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_214 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_215 As Global.System.Windows.Shapes.Path
    Friend WithEvents VentH29 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_216 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_217 As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' Path_218 follows VentH29's two paths and precedes VentH13, so it does not fit the pairing
    ''' around it.
    ''' </summary>
    Friend WithEvents Path_218 As Global.System.Windows.Shapes.Path
    Friend WithEvents VentH13 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_219 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_220 As Global.System.Windows.Shapes.Path
    Friend WithEvents VentH14 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_221 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_222 As Global.System.Windows.Shapes.Path
    Friend WithEvents VentH15 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_223 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_224 As Global.System.Windows.Shapes.Path
    Friend WithEvents VentH16 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_225 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_226 As Global.System.Windows.Shapes.Path
    Friend WithEvents VentH17 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_227 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_228 As Global.System.Windows.Shapes.Path
    Friend WithEvents VentH18 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_229 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_230 As Global.System.Windows.Shapes.Path
    Friend WithEvents VentH19 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_231 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_232 As Global.System.Windows.Shapes.Path
    Friend WithEvents VentH20 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_233 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_234 As Global.System.Windows.Shapes.Path
    Friend WithEvents VentH21 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_235 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_236 As Global.System.Windows.Shapes.Path
    Friend WithEvents VentH22 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_237 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_238 As Global.System.Windows.Shapes.Path
    Friend WithEvents VentH23 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_239 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_240 As Global.System.Windows.Shapes.Path
    Friend WithEvents VentH24 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_241 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_242 As Global.System.Windows.Shapes.Path
    Friend WithEvents VentH25 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_243 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_244 As Global.System.Windows.Shapes.Path
    Friend WithEvents VentH26 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_245 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_246 As Global.System.Windows.Shapes.Path
    Friend WithEvents VentH27 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_247 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_248 As Global.System.Windows.Shapes.Path
    Friend WithEvents VentH28 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_249 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_250 As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' Path_251 comes after VentH28's two paths and before VentH1.
    ''' </summary>
    Friend WithEvents Path_251 As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' To reach the VentH boxes by number, collecting them into an array indexed by the number in
    ''' the name avoids depending on their order here.
    ''' </summary>
    Friend WithEvents VentH1 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_252 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_253 As Global.System.Windows.Shapes.Path
    Friend WithEvents VentH2 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_254 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_255 As Global.System.Windows.Shapes.Path
    Friend WithEvents VentH3 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_256 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_257 As Global.System.Windows.Shapes.Path
    Friend WithEvents VentH4 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_258 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_259 As Global.System.Windows.Shapes.Path
    Friend WithEvents VentH5 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_260 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_261 As Global.System.Windows.Shapes.Path
    Friend WithEvents VentH6 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_262 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_263 As Global.System.Windows.Shapes.Path
    Friend WithEvents VentH7 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_264 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_265 As Global.System.Windows.Shapes.Path
    Friend WithEvents VentH8 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_266 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_267 As Global.System.Windows.Shapes.Path
    Friend WithEvents VentH9 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_268 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_269 As Global.System.Windows.Shapes.Path
    Friend WithEvents VentH10 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_270 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_271 As Global.System.Windows.Shapes.Path
    Friend WithEvents VentH11 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_272 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_273 As Global.System.Windows.Shapes.Path
    Friend WithEvents VentH12 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_274 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_275 As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' Path_276 follows VentH12's two paths and precedes LineIndi.
    ''' </summary>
    Friend WithEvents Path_276 As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' LineIndi and Indicator are separate fields. Changing one has no effect on the other.
    ''' </summary>
    Friend WithEvents LineIndi As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' Path_277 sits between LineIndi and Indicator.
    ''' </summary>
    Friend WithEvents Path_277 As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' Indicator is a Viewbox. Hiding it hides everything it contains, while hiding a child does
    ''' not hide Indicator.
    ''' </summary>
    Friend WithEvents Indicator As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_278 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_279 As Global.System.Windows.Shapes.Path
    Friend WithEvents IndicShine As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_280 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_281 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_282 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_283 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_284 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_285 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_286 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_287 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_288 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_289 As Global.System.Windows.Shapes.Path
    Friend WithEvents BShine4 As Global.System.Windows.Shapes.Path
    Friend WithEvents HLampGlass1 As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' Light2 is declared before Light1, and each is followed by three Path fields.
    ''' </summary>
    Friend WithEvents Light2 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_290 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_291 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_292 As Global.System.Windows.Shapes.Path
    Friend WithEvents Light1 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_293 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_294 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_295 As Global.System.Windows.Shapes.Path
    Friend WithEvents HeadlampShine As Global.System.Windows.Shapes.Path
    Friend WithEvents DoorLine2 As Global.System.Windows.Shapes.Path
    Friend WithEvents DoorLineShine3 As Global.System.Windows.Shapes.Path
    Friend WithEvents DoorLine As Global.System.Windows.Shapes.Path
    Friend WithEvents DoorLineShine As Global.System.Windows.Shapes.Path
    Friend WithEvents DoorLineShine2 As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' FuelPoint is a Viewbox. The four Paths and the Group_ boxes after it are separate fields
    ''' that can each be reached by name.
    ''' </summary>
    Friend WithEvents FuelPoint As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_296 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_297 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_298 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_299 As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' Group_300 to Group_318 step by three, and each is followed by two Paths numbered just after
    ''' it.
    ''' </summary>
    Friend WithEvents Group_300 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_301 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_302 As Global.System.Windows.Shapes.Path
    Friend WithEvents Group_303 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_304 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_305 As Global.System.Windows.Shapes.Path
    Friend WithEvents Group_306 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_307 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_308 As Global.System.Windows.Shapes.Path
    Friend WithEvents Group_309 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_310 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_311 As Global.System.Windows.Shapes.Path
    Friend WithEvents Group_312 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_313 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_314 As Global.System.Windows.Shapes.Path
    Friend WithEvents Group_315 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_316 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_317 As Global.System.Windows.Shapes.Path
    Friend WithEvents Group_318 As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_319 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_320 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_321 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_322 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_323 As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' WindowStrip2 and WindowStrip are separate fields.
    ''' </summary>
    Friend WithEvents WindowStrip2 As Global.System.Windows.Shapes.Path
    Friend WithEvents WindowShine1 As Global.System.Windows.Shapes.Path
    Friend WithEvents BDarkShine1 As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' KFlag is a Viewbox, so its coloured paths scale together with it.
    ''' </summary>
    Friend WithEvents KFlag As Global.System.Windows.Controls.Viewbox
    ''' <summary>
    ''' Each Path has its own Fill property, but two paths may share one brush object. Changing that
    ''' brush's Color would then recolour both, while assigning a new brush changes only one.
    ''' </summary>
    Friend WithEvents KRed As Global.System.Windows.Shapes.Path
    Friend WithEvents KGreen As Global.System.Windows.Shapes.Path
    Friend WithEvents KBlack As Global.System.Windows.Shapes.Path
    Friend WithEvents KWhite1 As Global.System.Windows.Shapes.Path
    Friend WithEvents KWhite2 As Global.System.Windows.Shapes.Path
    Friend WithEvents BShine1 As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' Line is not a keyword in Visual Basic. Inside this class it means this field, and because
    ''' Shapes is not imported there is no clash with the Line shape type here.
    ''' </summary>
    Friend WithEvents Line As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' BShine1 to BShine4 are not declared together, so they cannot be gathered by declaration
    ''' order.
    ''' </summary>
    Friend WithEvents BShine2 As Global.System.Windows.Shapes.Path
    Friend WithEvents BShine3 As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' DoorHandleGroup is a Viewbox, so its paths move and scale as one.
    ''' </summary>
    Friend WithEvents DoorHandleGroup As Global.System.Windows.Controls.Viewbox
    Friend WithEvents Path_324 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_325 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_326 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_327 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_328 As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' BdyBtmShdw is a Path and, like other shapes, can be given an Opacity between 0 and 1.
    ''' </summary>
    Friend WithEvents BdyBtmShdw As Global.System.Windows.Shapes.Path
    Friend WithEvents DoorLine3 As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' WindowStrip is declared after WindowStrip2.
    ''' </summary>
    Friend WithEvents WindowStrip As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_329 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_330 As Global.System.Windows.Shapes.Path
    Friend WithEvents Path_331 As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' Spoiler is a Viewbox grouping three paths, so any transform on it moves the arm, main part
    ''' and side as one.
    ''' </summary>
    Friend WithEvents Spoiler As Global.System.Windows.Controls.Viewbox
    ''' <summary>
    ''' SpoilerArm, SpoilerMain and SpoilerSide can also be changed one at a time by name without
    ''' moving the other two.
    ''' </summary>
    Friend WithEvents SpoilerArm As Global.System.Windows.Shapes.Path
    Friend WithEvents SpoilerMain As Global.System.Windows.Shapes.Path
    Friend WithEvents SpoilerSide As Global.System.Windows.Shapes.Path
    Friend WithEvents Taldelio As Global.System.Windows.Controls.Viewbox
    Friend WithEvents M As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' Any procedure parameter or local named e hides this field within that procedure, and since
    ''' names ignore case, E does too. Reach the field there as Me.e.
    ''' </summary>
    Friend WithEvents e As Global.System.Windows.Shapes.Path
    ''' <summary>
    ''' Identifiers ignore case, so any parameter or local named s, h, a, c, k or m hides the
    ''' matching field within its procedure.
    ''' </summary>
    Friend WithEvents s As Global.System.Windows.Shapes.Path
    Friend WithEvents h As Global.System.Windows.Shapes.Path
    Friend WithEvents a As Global.System.Windows.Shapes.Path
    Friend WithEvents c As Global.System.Windows.Shapes.Path
    Friend WithEvents k As Global.System.Windows.Shapes.Path

    ''' <summary>
    ''' _contentLoaded starts False, as every Boolean field does.
    ''' </summary>
    Private _contentLoaded As Boolean
End Class
