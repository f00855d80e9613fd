' Stand-in for the part of Microsoft.VisualBasic.PowerPacks that ELLALOR calls (no registry serves
' the library). It holds only the members the program's files use: a ShapeContainer that paints its
' oval shapes over its parent's background, and a PrintForm that prints the image of a form's client
' area through a PrintDocument.
Imports System.ComponentModel
Imports System.Drawing.Printing

Namespace Microsoft.VisualBasic.PowerPacks

    ''' <summary>
    ''' A see-through control that draws the shapes it holds.
    ''' </summary>
    Public Class ShapeContainer
        Inherits Control

        Private pShapes As New ShapeCollection(Me)

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint, True)
            BackColor = Color.Transparent
        End Sub

        Public ReadOnly Property Shapes() As ShapeCollection
            Get
                Return pShapes
            End Get
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each item As Shape In pShapes
                item.Draw(e.Graphics)
            Next
        End Sub
    End Class

    Public Class ShapeCollection
        Inherits List(Of Shape)

        Private pContainer As ShapeContainer

        Friend Sub New(ByVal container As ShapeContainer)
            pContainer = container
        End Sub

        Public Overloads Sub AddRange(ByVal shapes As Shape())
            For Each item As Shape In shapes
                item.Owner = pContainer
                Add(item)
            Next
            pContainer.Invalidate()
        End Sub
    End Class

    Public MustInherit Class Shape
        Inherits Component

        Private pLocation As Point
        Private pSize As Size
        Private pImage As Image
        Friend Owner As ShapeContainer

        Public Property Name() As String

        Public Property Location() As Point
            Get
                Return pLocation
            End Get
            Set(ByVal value As Point)
                pLocation = value
                Refresh()
            End Set
        End Property

        Public Property Size() As Size
            Get
                Return pSize
            End Get
            Set(ByVal value As Size)
                pSize = value
                Refresh()
            End Set
        End Property

        Public Property BackgroundImage() As Image
            Get
                Return pImage
            End Get
            Set(ByVal value As Image)
                pImage = value
                Refresh()
            End Set
        End Property

        Private Sub Refresh()
            If Owner IsNot Nothing Then Owner.Invalidate()
        End Sub

        Friend MustOverride Sub Draw(ByVal g As Graphics)
    End Class

    Public Class OvalShape
        Inherits Shape

        Friend Overrides Sub Draw(ByVal g As Graphics)
            Dim bounds As New Rectangle(Location, Size)
            If BackgroundImage IsNot Nothing Then g.DrawImage(BackgroundImage, bounds)
            ' Every oval gets a thin black outline and no fill in this stub, whereas the library's
            ' OvalShape takes its border and fill from its BorderColor, BorderWidth, FillColor and
            ' FillStyle properties.
            g.DrawEllipse(Pens.Black, bounds)
        End Sub
    End Class

End Namespace

Namespace Microsoft.VisualBasic.PowerPacks.Printing

    ''' <summary>
    ''' Prints the image of a form: to a preview window or to the printer in PrinterSettings.
    ''' </summary>
    Public Class PrintForm
        Inherits Component

        Public Enum PrintOption
            CompatibleModeClientAreaOnly
        End Enum

        Public Property DocumentName() As String
        Public Property Form() As Form
        Public Property PrintAction() As PrintAction
        Public Property PrinterSettings() As PrinterSettings
        Public Property PrintFileName() As String

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        ''' <summary>
        ''' The printFormOption argument is ignored in this stub and the client area is always
        ''' captured, whereas the library's PrintForm also offers full-window and scrollable-area
        ''' options.
        ''' </summary>
        Public Sub Print(ByVal printForm As Form, ByVal printFormOption As PrintOption)
            Dim area As Size = printForm.ClientSize
            Using image As New Bitmap(area.Width, area.Height), document As New PrintDocument
                ' The client area as it stands on the screen, once pending paints are done.
                Application.DoEvents()
                Using screen As Graphics = Graphics.FromImage(image)
                    screen.CopyFromScreen(printForm.PointToScreen(Point.Empty), Point.Empty, area)
                End Using
                document.DocumentName = DocumentName
                If PrinterSettings IsNot Nothing Then
                    document.PrinterSettings = PrinterSettings
                    document.DefaultPageSettings = PrinterSettings.DefaultPageSettings
                End If
                AddHandler document.PrintPage, Sub(sender As Object, e As PrintPageEventArgs)
                                                   ' Scaled to fit inside the margins, keeping its proportions.
                                                   Dim page As Rectangle = Rectangle.Intersect(e.MarginBounds, e.PageBounds)
                                                   Dim scale As Single = Math.Min(CSng(page.Width / area.Width), CSng(page.Height / area.Height))
                                                   e.Graphics.DrawImage(image, page.X, page.Y, area.Width * scale, area.Height * scale)
                                               End Sub
                ' PrintFileName is never read here, so any action but preview (PrintToFile
                ' included) goes to the printer, whereas the library writes the output to
                ' PrintFileName when PrintAction is PrintToFile.
                If PrintAction = PrintAction.PrintToPreview Then
                    Using preview As New PrintPreviewDialog
                        preview.Document = document
                        preview.ShowDialog(printForm)
                    End Using
                Else
                    document.Print()
                End If
            End Using
        End Sub
    End Class

End Namespace
