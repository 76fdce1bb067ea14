' Stand-in for Microsoft.VisualBasic.PowerPacks, which is not to be had here. It holds only what
' the program's designers and Pesagem use: the container draws its ovals in their FillColor and
' its lines, and an oval raises Click when it is clicked. PrintForm only keeps its settings.
Imports System.ComponentModel
Imports System.Drawing.Printing

Namespace Microsoft.VisualBasic.PowerPacks

    Public Enum FillStyle
        Transparent
        Solid
    End Enum

    Public MustInherit Class Shape
        Public Property Name As String
        Public Property BorderColor As Color = Color.Black
        Public Property BorderWidth As Integer = 1
        Friend Container As ShapeContainer
        Public Event Click As EventHandler

        Friend Sub RaiseClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub

        Friend MustOverride Sub Draw(g As Graphics)

        ''' <summary>
        ''' The base hit test always returns False and LineShape keeps it, so a line in this stub
        ''' never raises Click. In PowerPacks, clicking on a line shape raises its Click event.
        ''' </summary>
        Friend Overridable Function Contains(p As Point) As Boolean
            Return False
        End Function
    End Class

    Public Class OvalShape
        Inherits Shape
        Private _fillColor As Color = Color.Transparent
        Public Property BackColor As Color
        Public Property FillGradientColor As Color
        Public Property FillStyle As FillStyle
        Public Property Location As Point
        Public Property SelectionColor As Color
        Public Property Size As Size

        Public Property FillColor As Color
            Get
                Return _fillColor
            End Get
            Set(value As Color)
                _fillColor = value
                If Container IsNot Nothing Then Container.Invalidate()
            End Set
        End Property

        Friend Overrides Sub Draw(g As Graphics)
            Dim bounds As New Rectangle(Location, Size)
            Using brush As New SolidBrush(If(FillStyle = FillStyle.Solid, FillColor, BackColor))
                g.FillEllipse(brush, bounds)
            End Using
            Using pen As New Pen(BorderColor, BorderWidth)
                g.DrawEllipse(pen, bounds)
            End Using
        End Sub

        Friend Overrides Function Contains(p As Point) As Boolean
            Return New Rectangle(Location, Size).Contains(p)
        End Function
    End Class

    Public Class LineShape
        Inherits Shape
        Public Property X1 As Integer
        Public Property X2 As Integer
        Public Property Y1 As Integer
        Public Property Y2 As Integer

        Friend Overrides Sub Draw(g As Graphics)
            Using pen As New Pen(BorderColor, BorderWidth)
                g.DrawLine(pen, X1, Y1, X2, Y2)
            End Using
        End Sub
    End Class

    Public Class ShapeCollection
        Inherits List(Of Shape)
        Private ReadOnly _owner As ShapeContainer

        Friend Sub New(owner As ShapeContainer)
            _owner = owner
        End Sub

        Public Overloads Sub AddRange(shapes As Shape())
            For Each item As Shape In shapes
                item.Container = _owner
                Add(item)
            Next
            _owner.Invalidate()
        End Sub
    End Class

    Public Class ShapeContainer
        Inherits Control
        Public ReadOnly Property Shapes As ShapeCollection

        Public Sub New()
            Shapes = New ShapeCollection(Me)
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            BackColor = Color.Transparent
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each item As Shape In Shapes
                item.Draw(e.Graphics)
            Next
        End Sub

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            For Each item As Shape In Shapes
                If item.Contains(e.Location) Then item.RaiseClick()
            Next
        End Sub
    End Class

    Namespace Printing
        ''' <summary>
        ''' This PrintForm only stores its properties and has no Print method. The PowerPacks
        ''' PrintForm prints the form's image to the printer, a file or a preview.
        ''' </summary>
        Public Class PrintForm
            Inherits Component
            Public Property DocumentName As String
            Public Property Form As Form
            Public Property PrintAction As PrintAction
            Public Property PrintFileName As String
            Public Property PrinterSettings As PrinterSettings

            Public Sub New(container As IContainer)
                container.Add(Me)
            End Sub
        End Class
    End Namespace

End Namespace
