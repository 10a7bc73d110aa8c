Imports System.Drawing.Drawing2D

''' <summary>
''' A named colour of a themed control's palette.
''' </summary>
Public Class Bloom
    Public Property Name As String
    Public Property Value As Color

    Sub New(name As String, value As Color)
        Me.Name = name
        Me.Value = value
    End Sub
End Class

''' <summary>
''' What the themed controls share: a palette of named colours laid over each control's defaults
''' (Colors, or the same palette as text in Customization, e.g. "Text=FFFFFFFF;Border=FF000000"),
''' an Image drawn beside the text, rounded corners unless NoRounding, and the parent's background
''' when Transparent.
''' </summary>
Public MustInherit Class CarbonFiberControl
    Inherits Control

    ''' <summary>
    ''' Filled once by the constructor from the subclass's Bloom list. PaletteColor falls back to
    ''' it, so any name a subclass paints with must be listed here unless it is in Palette.
    ''' </summary>
    Private ReadOnly Defaults As New Dictionary(Of String, Color)
    ''' <summary>
    ''' Holds only the user's overrides. The Colors setter replaces it whole rather than merging, so
    ''' setting Colors drops every earlier override.
    ''' </summary>
    Private Palette As New Dictionary(Of String, Color)
    Private _Transparent As Boolean

    ''' <summary>
    ''' Names are assigned through the indexer, so a repeated name in the list keeps its last
    ''' colour.
    ''' </summary>
    Protected Sub New(ParamArray defaults As Bloom())
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or
                 ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor, True)
        For Each Entry In defaults
            Me.Defaults(Entry.Name) = Entry.Value
        Next
        Font = New Font("Verdana", 8.0!)
        ' Palette is still empty here, so this reads the subclass's default "Text". A subclass
        ' that lists no "Text" would make PaletteColor throw KeyNotFoundException. Every subclass
        ' shown lists one.
        ForeColor = PaletteColor("Text")
    End Sub

    Property Colors As Bloom()
        Get
            ' Returns the overrides only, never the defaults. A control whose Colors was never set
            ' returns an empty array, and its Customization is an empty string.
            Return Palette.Select(Function(P) New Bloom(P.Key, P.Value)).ToArray()
        End Get
        Set(value As Bloom())
            ' ToDictionary throws ArgumentException when two Blooms share a name. Leaving "Text"
            ' out keeps the current ForeColor instead of restoring the default.
            Palette = value.ToDictionary(Function(B) B.Name, Function(B) B.Value)
            If Palette.ContainsKey("Text") Then ForeColor = Palette("Text")
            Invalidate()
        End Set
    End Property

    Property Customization As String
        Get
            ' ToArgb packs alpha first, so Color.White (-1) becomes "Text=FFFFFFFF" and
            ' Color.Black becomes "Border=FF000000".
            Return String.Join(";", Colors.Select(Function(B) B.Name & "=" & B.Value.ToArgb().ToString("X8")))
        End Get
        Set(value As String)
            ' Empty pieces such as a trailing ';' are dropped. Convert.ToInt32 in base 16 reads
            ' eight hex digits as two's complement, so "FFFFFFFF" gives -1, which is opaque white.
            ' A piece without '=' throws IndexOutOfRangeException, and bad hex throws
            ' FormatException. Text after a second '=' is ignored.
            Colors = value.Split({";"c}, StringSplitOptions.RemoveEmptyEntries).Select(Function(Entry) Entry.Split("="c)).
                Select(Function(P) New Bloom(P(0).Trim(), Color.FromArgb(Convert.ToInt32(P(1).Trim(), 16)))).ToArray()
        End Set
    End Property

    ''' <summary>
    ''' Drawn at a fixed 16 by 16, whatever its own size.
    ''' </summary>
    Property Image As Image
    Property NoRounding As Boolean

    ''' <summary>
    ''' BackColor can be Color.Transparent only because the constructor sets
    ''' SupportsTransparentBackColor. Turning this off leaves BackColor as it is.
    ''' </summary>
    Property Transparent As Boolean
        Get
            Return _Transparent
        End Get
        Set(value As Boolean)
            _Transparent = value
            If value Then BackColor = Color.Transparent
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Looks in the override first, then in the default. A name found in neither throws
    ''' KeyNotFoundException.
    ''' </summary>
    Protected Function PaletteColor(name As String) As Color
        Return If(Palette.ContainsKey(name), Palette(name), Defaults(name))
    End Function

    ''' <summary>The outline of a body, with rounded corners unless NoRounding.</summary>
    Protected Function Shape(r As Rectangle) As GraphicsPath
        ' The caller owns the returned path and disposes it, as DrawBody and
        ' CarbonFiberTheme.OnPaint do through Using.
        Dim Path As New GraphicsPath
        If NoRounding Then
            Path.AddRectangle(r)
        Else
            ' Each corner is an 8 by 8 ellipse quarter, which gives a radius of 4, added clockwise
            ' from the top-left. AddArc joins each arc to the previous one with a straight edge,
            ' and CloseFigure adds the left side. For r = (0,0,99,49) the arcs sit at (0,0),
            ' (91,0), (91,41) and (0,41).
            Path.AddArc(r.X, r.Y, 8, 8, 180, 90)
            Path.AddArc(r.Right - 8, r.Y, 8, 8, 270, 90)
            Path.AddArc(r.Right - 8, r.Bottom - 8, 8, 8, 0, 90)
            Path.AddArc(r.X, r.Bottom - 8, 8, 8, 90, 90)
            Path.CloseFigure()
        End If
        Return Path
    End Function

    ''' <summary>Fills the whole control's body with the given colour and draws its border.</summary>
    Protected Sub DrawBody(g As Graphics, back As Color)
        g.SmoothingMode = SmoothingMode.AntiAlias
        ' The rectangle is one pixel smaller than the control so that the border's right and
        ' bottom strokes land inside the client area.
        Using Brush As New SolidBrush(back), Border As New Pen(PaletteColor("Border")), Path = Shape(New Rectangle(0, 0, Width - 1, Height - 1))
            g.FillPath(Brush, Path)
            g.DrawPath(Border, Path)
        End Using
    End Sub

    ''' <summary>Draws Image (when set) and then the text, in the given area.</summary>
    Protected Sub DrawContent(g As Graphics, area As Rectangle, text As String, align As StringAlignment)
        If Image IsNot Nothing Then
            ' The image is centred vertically: for an area 28 high it starts 6 pixels down.
            g.DrawImage(Image, area.X, area.Y + (area.Height - 16) \ 2, 16, 16)
            ' The text is shifted 20 pixels, 16 for the image plus a 4 pixel gap, and loses the
            ' same width.
            area = New Rectangle(area.X + 20, area.Y, area.Width - 20, area.Height)
        End If
        Using Format As New StringFormat With {.Alignment = align, .LineAlignment = StringAlignment.Center},
              Brush As New SolidBrush(If(Enabled, ForeColor, PaletteColor("Disabled")))
            g.DrawString(text, Font, Brush, area, Format)
        End Using
    End Sub
End Class

''' <summary>
''' The carbon-fibre body of a borderless form: a title bar with Text (and Icon where ShowIcon), the
''' form moved by dragging the title bar (Movable) and resized by dragging an edge (Sizable).
''' BorderStyle, StartPosition, TransparencyKey and Icon are handed to the form that holds it.
''' </summary>
Public Class CarbonFiberTheme
    Inherits CarbonFiberControl

    ''' <summary>
    ''' TitleHeight is both the painted title band and the strip where a drag moves the form. Edge
    ''' is how many pixels in from each side a press counts as grabbing that side.
    ''' </summary>
    Private Const TitleHeight As Integer = 28, Edge As Integer = 6
    ''' <summary>
    ''' DragStart is Nothing when no drag is running. DragEdges records the sides grabbed at
    ''' mouse-down, and None means a move.
    ''' </summary>
    Private DragStart As Point?, DragEdges As AnchorStyles

    Sub New()
        MyBase.New(New Bloom("Text", Color.White), New Bloom("Disabled", Color.Gray), New Bloom("Fibre", Color.FromArgb(34, 34, 34)),
                   New Bloom("Title", Color.FromArgb(12, 12, 12)), New Bloom("Border", Color.Black))
    End Sub

    ''' <summary>
    ''' These five properties reach the form only in OnParentChanged, so a change made after the
    ''' theme is placed on its form has no effect until the parent changes again.
    ''' </summary>
    Property BorderStyle As FormBorderStyle
    Property StartPosition As FormStartPosition
    Property TransparencyKey As Color
    Property Icon As Icon
    Property ShowIcon As Boolean
    Property Movable As Boolean
    Property Sizable As Boolean
    ''' <summary>A maximized form fills the screen's working area only.</summary>
    Property SmartBounds As Boolean

    Protected Overrides Sub OnParentChanged(e As EventArgs)
        MyBase.OnParentChanged(e)
        ' Only a Form as the direct parent is configured. A theme nested in another container
        ' copies nothing.
        Dim Form = TryCast(Parent, Form)
        If Form Is Nothing Then Return
        Form.FormBorderStyle = BorderStyle
        Form.StartPosition = StartPosition
        Form.TransparencyKey = TransparencyKey
        If Icon IsNot Nothing Then Form.Icon = Icon
        ' This caps the size at the working area of the screen the form is on at this moment.
        ' Moving the form to another screen later does not update it.
        If SmartBounds Then Form.MaximumSize = Screen.FromControl(Form).WorkingArea.Size
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        Dim g = e.Graphics
        g.SmoothingMode = SmoothingMode.AntiAlias
        ' The pixels outside the rounded path are painted in TransparencyKey, the colour also
        ' handed to the form, which is what lets the form show its corners as see-through.
        If Not NoRounding Then g.Clear(TransparencyKey)
        Dim Body = New Rectangle(0, 0, Width - 1, Height - 1)
        Using Fibre As New HatchBrush(HatchStyle.SmallCheckerBoard, PaletteColor("Fibre"), BackColor), Title As New SolidBrush(PaletteColor("Title")),
              Border As New Pen(PaletteColor("Border")), Path = Shape(Body)
            g.FillPath(Fibre, Path)
            ' Clipping the same path to the top band gives the title the rounded top corners of
            ' the body, with a straight lower edge.
            g.SetClip(New Rectangle(0, 0, Width, TitleHeight))
            g.FillPath(Title, Path)
            g.ResetClip()
            g.DrawPath(Border, Path)
        End Using
        ' Inset 8 pixels on each side. With an icon the text starts at 28 (8 + 16 + 4) and is 36
        ' narrower, keeping the 8 pixel right margin.
        Dim Caption As New Rectangle(8, 0, Width - 16, TitleHeight)
        If ShowIcon AndAlso Icon IsNot Nothing Then
            g.DrawIcon(Icon, New Rectangle(8, (TitleHeight - 16) \ 2, 16, 16))
            Caption = New Rectangle(28, 0, Width - 36, TitleHeight)
        End If
        DrawContent(g, Caption, Text, StringAlignment.Near)
    End Sub

    Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
        MyBase.OnMouseDown(e)
        Dim Form = FindForm()
        ' Only left-button presses on a form in its Normal state start a drag, so maximized or
        ' minimized forms are never moved or sized.
        If e.Button <> MouseButtons.Left OrElse Form Is Nothing OrElse Form.WindowState <> FormWindowState.Normal Then Return
        DragEdges = AnchorStyles.None
        If Sizable Then
            ' Sides combine. On a 300 by 200 theme, a press at (2, 198) grabs Left and Bottom, a
            ' corner drag. The right band is x 294 to 299.
            If e.X < Edge Then DragEdges = DragEdges Or AnchorStyles.Left
            If e.X >= Width - Edge Then DragEdges = DragEdges Or AnchorStyles.Right
            If e.Y < Edge Then DragEdges = DragEdges Or AnchorStyles.Top
            If e.Y >= Height - Edge Then DragEdges = DragEdges Or AnchorStyles.Bottom
        End If
        ' A grabbed edge takes precedence: DragEdges is then not None, so OnMouseMove resizes
        ' instead of moving, even inside the title bar.
        If DragEdges <> AnchorStyles.None OrElse (Movable AndAlso e.Y < TitleHeight) Then DragStart = e.Location
    End Sub

    Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
        MyBase.OnMouseMove(e)
        If DragStart Is Nothing OrElse e.Button <> MouseButtons.Left Then Return
        Dim Form = FindForm()
        ' e is in control coordinates and the control moves with the form. After a move, or a left
        ' or top resize, the pointer is back at DragStart relative to the control, so Dx and Dy
        ' are only the step since the last event.
        Dim Dx = e.X - DragStart.Value.X, Dy = e.Y - DragStart.Value.Y
        ' Bounds is a copy of the structure, so the edits below stay local until the single
        ' assignment at the end applies position and size together.
        Dim Bounds = Form.Bounds
        If DragEdges = AnchorStyles.None Then
            Bounds.Offset(Dx, Dy)
        Else
            ' The right and bottom edges follow the mouse, so the start point moves with them.
            If DragEdges.HasFlag(AnchorStyles.Left) Then Bounds = New Rectangle(Bounds.X + Dx, Bounds.Y, Bounds.Width - Dx, Bounds.Height)
            If DragEdges.HasFlag(AnchorStyles.Top) Then Bounds = New Rectangle(Bounds.X, Bounds.Y + Dy, Bounds.Width, Bounds.Height - Dy)
            ' In a single-line If, the statement after the colon is also conditional. For a
            ' right-edge press at x=297 and a move to 307, Dx is 10, the width grows by 10, and
            ' DragStart.X becomes 307.
            If DragEdges.HasFlag(AnchorStyles.Right) Then Bounds.Width += Dx : DragStart = New Point(e.X, DragStart.Value.Y)
            If DragEdges.HasFlag(AnchorStyles.Bottom) Then Bounds.Height += Dy : DragStart = New Point(DragStart.Value.X, e.Y)
        End If
        Form.Bounds = Bounds
    End Sub

    Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
        MyBase.OnMouseUp(e)
        ' Releasing any button ends the drag.
        DragStart = Nothing
    End Sub
End Class

''' <summary>A painted button; Click is raised by a mouse click as on any control.</summary>
Public Class CarbonFiberButton
    Inherits CarbonFiberControl

    ''' <summary>
    ''' Nothing means neither hovered nor pressed, and the body is painted in Back.
    ''' </summary>
    Private StateColor As Color?

    Sub New()
        MyBase.New(New Bloom("Text", Color.White), New Bloom("Disabled", Color.Gray), New Bloom("Back", Color.FromArgb(40, 40, 40)),
                   New Bloom("Hover", Color.FromArgb(58, 58, 58)), New Bloom("Down", Color.FromArgb(24, 24, 24)), New Bloom("Border", Color.Black))
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        ' A disabled button always shows Back, whatever hover or press state was recorded.
        DrawBody(e.Graphics, If(Enabled AndAlso StateColor.HasValue, StateColor.Value, PaletteColor("Back")))
        DrawContent(e.Graphics, New Rectangle(4, 0, Width - 8, Height), Text, StringAlignment.Center)
    End Sub

    Protected Overrides Sub OnMouseEnter(e As EventArgs)
        MyBase.OnMouseEnter(e)
        StateColor = PaletteColor("Hover") : Invalidate()
    End Sub

    Protected Overrides Sub OnMouseLeave(e As EventArgs)
        MyBase.OnMouseLeave(e)
        StateColor = Nothing : Invalidate()
    End Sub

    Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
        MyBase.OnMouseDown(e)
        ' A press of any button shows Down.
        StateColor = PaletteColor("Down") : Invalidate()
    End Sub

    Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
        MyBase.OnMouseUp(e)
        ' After release the pointer is taken as still over the button, so Hover is shown until
        ' OnMouseLeave clears it.
        StateColor = PaletteColor("Hover") : Invalidate()
    End Sub

    Protected Overrides Sub OnEnabledChanged(e As EventArgs)
        MyBase.OnEnabledChanged(e)
        ' A repaint is needed for the text to switch between ForeColor and the Disabled colour.
        Invalidate()
    End Sub
End Class

''' <summary>Paints its Text.</summary>
Public Class CarbonFiberLabel
    Inherits CarbonFiberControl

    Sub New()
        MyBase.New(New Bloom("Text", Color.White), New Bloom("Disabled", Color.Gray))
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        ' Draws no body or border, only the Image and the text over the whole client area.
        DrawContent(e.Graphics, ClientRectangle, Text, StringAlignment.Near)
    End Sub
End Class

''' <summary>An editable box drawn around an inner TextBox, whose Text and TextChanged it shows.</summary>
Public Class CarbonFiberTextBox
    Inherits CarbonFiberControl

    ''' <summary>
    ''' WithEvents is needed for the Handles clause on Box_TextChanged.
    ''' </summary>
    Private WithEvents Box As New TextBox With {.BorderStyle = Windows.Forms.BorderStyle.None}

    Sub New()
        MyBase.New(New Bloom("Text", Color.White), New Bloom("Disabled", Color.Gray), New Bloom("Back", Color.FromArgb(30, 30, 30)),
                   New Bloom("Border", Color.Black))
        Controls.Add(Box)
    End Sub

    ''' <summary>
    ''' The text lives only in Box. The base Control.Text is never stored or painted.
    ''' </summary>
    Public Overrides Property Text As String
        Get
            Return Box.Text
        End Get
        Set(value As String)
            Box.Text = value
        End Set
    End Property

    Property MaxLength As Integer
        Get
            Return Box.MaxLength
        End Get
        Set(value As Integer)
            Box.MaxLength = value
        End Set
    End Property

    Property Multiline As Boolean
        Get
            Return Box.Multiline
        End Get
        Set(value As Boolean)
            Box.Multiline = value
            ' Box is placed differently in multiline mode, so the layout is recomputed at once.
            OnResize(EventArgs.Empty)
        End Set
    End Property

    Property [ReadOnly] As Boolean
        Get
            Return Box.ReadOnly
        End Get
        Set(value As Boolean)
            Box.ReadOnly = value
        End Set
    End Property

    Property TextAlign As HorizontalAlignment
        Get
            Return Box.TextAlign
        End Get
        Set(value As HorizontalAlignment)
            Box.TextAlign = value
        End Set
    End Property

    Property UseSystemPasswordChar As Boolean
        Get
            Return Box.UseSystemPasswordChar
        End Get
        Set(value As Boolean)
            Box.UseSystemPasswordChar = value
        End Set
    End Property

    Private Sub Box_TextChanged(sender As Object, e As EventArgs) Handles Box.TextChanged
        ' Re-raises Box's event as this control's TextChanged, so handlers attached to the outer
        ' control see typing in Box.
        OnTextChanged(e)
    End Sub

    Protected Overrides Sub OnResize(e As EventArgs)
        MyBase.OnResize(e)
        ' A multiline Box fills the control with a 5 pixel inset. A single-line Box keeps its own
        ' font-driven height and is centred: for a control height of 30 and a Box height of 13, y
        ' = 8.
        Box.Bounds = If(Multiline, New Rectangle(5, 5, Width - 10, Height - 10), New Rectangle(5, (Height - Box.Height) \ 2, Width - 10, Box.Height))
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        ' Box cannot paint from the palette itself, so the colours are pushed into it at each
        ' paint. A new palette reaches it on the repaint that the Colors setter requests.
        Box.BackColor = PaletteColor("Back")
        Box.ForeColor = ForeColor
        DrawBody(e.Graphics, PaletteColor("Back"))
        ' The image is 16 pixels square, 4 pixels from the right edge, and centred vertically.
        If Image IsNot Nothing Then e.Graphics.DrawImage(Image, Width - 20, (Height - 16) \ 2, 16, 16)
    End Sub
End Class

''' <summary>A title-bar button: StateClose closes the form, StateMinimize minimizes it and StateMaximize
''' maximizes or restores it.</summary>
Public Class CarbonFiberControlButton
    Inherits CarbonFiberControl

    Sub New()
        MyBase.New(New Bloom("Text", Color.White), New Bloom("Disabled", Color.Gray), New Bloom("Back", Color.FromArgb(40, 40, 40)),
                   New Bloom("Border", Color.Black))
    End Sub

    Property StateClose As Boolean
    Property StateMinimize As Boolean
    Property StateMaximize As Boolean

    ''' <summary>
    ''' The first flag set wins, in the order Close, Minimize, Maximize. With none set, a click only
    ''' raises Click.
    ''' </summary>
    Protected Overrides Sub OnClick(e As EventArgs)
        MyBase.OnClick(e)
        Dim Form = FindForm()
        If StateClose Then
            Form.Close()
        ElseIf StateMinimize Then
            Form.WindowState = FormWindowState.Minimized
        ElseIf StateMaximize Then
            ' Toggles: a maximized form is restored to Normal, and any other state is maximized.
            Form.WindowState = If(Form.WindowState = FormWindowState.Maximized, FormWindowState.Normal, FormWindowState.Maximized)
        End If
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        Dim g = e.Graphics
        DrawBody(g, PaletteColor("Back"))
        Using Glyph As New Pen(ForeColor, 2)
            ' Each glyph spans 8 pixels around the centre with a 2 pixel pen. On a 24 by 20 button
            ' the centre is (12,10) and the lines run from x 8 to 16.
            Dim X = Width \ 2, Y = Height \ 2
            If StateClose Then
                g.DrawLine(Glyph, X - 4, Y - 4, X + 4, Y + 4)
                g.DrawLine(Glyph, X - 4, Y + 4, X + 4, Y - 4)
            ElseIf StateMinimize Then
                g.DrawLine(Glyph, X - 4, Y + 4, X + 4, Y + 4)
            ElseIf StateMaximize Then
                g.DrawRectangle(Glyph, X - 4, Y - 4, 8, 8)
            End If
        End Using
        ' Drawn after the glyph at (2,2), so an Image covers any glyph it overlaps.
        If Image IsNot Nothing Then g.DrawImage(Image, 2, 2, 16, 16)
    End Sub
End Class
