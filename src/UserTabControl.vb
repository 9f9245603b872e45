''' <summary>
''' Owner-draws a tab strip and raises CloseButtom when a small square near the right end of a tab
''' header is left-clicked. OnPaintBackground fills the whole control with
''' DataModule.ControlColorDark, and OnPaint then draws the unselected tabs, the selected tab with a
''' light-to-orange gradient, two orange lines, and a hover highlight plus icon for the tab under
''' the pointer. The mouse overrides keep the shared state that painting reads: pt holds the last
''' move position and isMouseInControlBounds tracks enter and leave. The field rect is also shared
''' between the paint helpers, so the order of calls in OnPaint decides which tab rectangle each
''' helper sees.
''' </summary>
Public Class UserTabControl

    Public Event CloseButtom(ByVal Tab As TabPage)
    Private ReadOnly ToolTip1 As New System.Windows.Forms.ToolTip

    ''' <summary>
    ''' Written by OnPaint before each PaintTab call and overwritten by PaintSelectedTab and
    ''' PaintTabHover; PaintBottomLine reads only its Height, taken from whichever tab was set last.
    ''' </summary>
    Private rect As Rectangle = New Rectangle

    ''' <summary>
    ''' Last pointer position in client coordinates, written only by OnMouseMove and read by hover
    ''' painting, OnMouseLeave and the close-square hit test in OnMouseDown.
    ''' </summary>
    Dim pt As Point

    ''' <summary>
    ''' Hover painting in OnPaint happens only while this is True, because pt keeps its stale value
    ''' after the pointer leaves.
    ''' </summary>
    Private isMouseInControlBounds As Boolean = False
    Public Sub New()
        InitializeComponent()
        'Activando Eventos de control
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint, True)
        ' UserPaint with double buffering makes OnPaint and OnPaintBackground draw the whole
        ' control, including the headers, without flicker.
        Me.DoubleBuffered = True
        'forzado modo de Pintura
        Me.DrawMode = TabDrawMode.OwnerDrawFixed
    End Sub

    Protected Overrides Sub OnPaintBackground(ByVal pevent As PaintEventArgs)
        MyBase.OnPaintBackground(pevent)
        ' The fill runs after the base call so the dark colour covers the entire client area
        ' before any tab is drawn on it.
        PaintControlBackground(pevent)

    End Sub

    ''' <summary>
    ''' Set when the close square is pressed and cleared on every mouse up; nothing in this class's
    ''' painting reads it, so it reaches callers only through MouseClickState1.
    ''' </summary>
    Private isMouseDown As Boolean

    Public Property MouseClickState1() As Boolean
        Get
            Return isMouseDown
        End Get
        Set(ByVal value As Boolean)
            isMouseDown = value
        End Set
    End Property
    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)

        ' Runs backwards over the tabs and skips the selected one, so the selected tab can be
        ' painted last, on top of its neighbours.
        For c As Integer = TabPages.Count - 1 To 0 Step -1
            'Rectángulo apilado en TabPage
            rect = Me.GetTabRect(c)
            'Pintura de Pestaña
            If Not (SelectedIndex = c) Then
                PaintTab(e, c)
            End If
        Next
        'Pintura de Pestaña Seleccionada
        If Not (SelectedIndex = -1) Then
            PaintSelectedTab(e)
        End If
        'Pintura de la barra inferior
        If TabCount > 0 Then
            PaintBottomLine(e)
        End If

        For i As Integer = 0 To TabPages.Count - 1
            Dim tabRect As Rectangle = Me.GetTabRect(i)
            ' The hover area is the header shifted one pixel up and left and four pixels narrower;
            ' a header at (2,2,80,20) gives (1,1,76,20).
            Dim tabCloser As Rectangle = New Rectangle(tabRect.X - 1, tabRect.Y - 1, tabRect.Width - 4, tabRect.Height)
            Dim tabCloser1 As Rectangle = New Rectangle(tabRect.Right - tabRect.Height - 25, 3, tabRect.Height - 2, tabRect.Height - 2)
            If Me.isMouseInControlBounds Then
                If tabCloser.Contains(pt) Then
                    PaintTabHover(e, i)

                    PaintTabIcon(e.Graphics, i)
                End If
            End If
        Next

    End Sub
    'Pintura de botón Cerrar-Pestaña
    Private Sub RaiseCloseButton(ByVal e As MouseEventArgs)
        'indica el botón en la pestaña seleccionada
        Dim tabP As TabPage = Me.GetTabPageSelected(New Point(e.X, e.Y), Me)
        ' GetTabPageSelected returns Nothing when the click falls outside every header, and then
        ' no event is raised.
        If Not tabP Is Nothing Then 'Si hay una ficha Seleccionada...
            RaiseEvent CloseButtom(tabP)
            ToolTip1.Hide(tabP)
        End If
    End Sub


    'Pintura de Pestaña
    Private Sub PaintTab(ByVal e As PaintEventArgs, ByVal N As Integer)
        Dim bkBrush1 As Brush = New SolidBrush(DataModule.ControlColorDark)
        Dim penBorder1 As Pen = New Pen(bkBrush1)
        ' The fill is one pixel taller than the header so it meets the orange line drawn below the
        ' header row.
        e.Graphics.FillRectangle(bkBrush1, rect.X, rect.Y, rect.Width, rect.Height + 1)
        e.Graphics.DrawString(TabPages(N).Text, Font, Brushes.White, rect.X + 5, rect.Y + 5)
        penBorder1.Dispose()
        bkBrush1.Dispose()
    End Sub
    'Pintura de Pestaña Seleccionada
    Private Sub PaintSelectedTab(ByVal e As PaintEventArgs)
        rect = Me.GetTabRect(SelectedIndex)
        Dim p1 As Color = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(232, Byte), Integer))
        Dim p2 As Color = Color.Orange
        ' The gradient rectangle lies below the header row at x 0, and LinearGradientBrush tiles
        ' by default, so the tab shows the repeated gradient rather than one fitted to its own
        ' bounds.
        Dim rec1 As Rectangle = New Rectangle(0, rect.Height + 1, rect.Width, rect.Height)
        Dim bknfill As System.Drawing.Drawing2D.LinearGradientBrush = New Drawing2D.LinearGradientBrush(rec1, p1, p2, Drawing2D.LinearGradientMode.Vertical)
        'Estableciendo Color de Pestaña
        e.Graphics.FillRectangle(bknfill, rect.X + 2, rect.Y, rect.Width, rect.Height)
        'Estableciendo Texto de Pestaña
        e.Graphics.DrawString(TabPages(SelectedIndex).Text, Font, Brushes.Black, rect.X + 5, rect.Y + 5)
        bknfill.Dispose()
    End Sub
    'Cambiando Color cuando se hace clic en la ficha
    Protected Sub PaintTabHover(ByVal e As PaintEventArgs, ByVal Index As Integer)
        ' Gives any tab the same look as the selected one and leaves rect pointing at that tab.
        rect = Me.GetTabRect(Index)
        Dim p1 As Color = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(232, Byte), Integer))
        Dim p2 As Color = Color.Orange
        Dim rec1 As Rectangle = New Rectangle(0, rect.Height + 1, rect.Width, rect.Height)
        Dim bknfill As System.Drawing.Drawing2D.LinearGradientBrush = New Drawing2D.LinearGradientBrush(rec1, p1, p2, Drawing2D.LinearGradientMode.Vertical)
        'Estableciendo Color de Pestaña
        e.Graphics.FillRectangle(bknfill, rect.X + 2, rect.Y, rect.Width, rect.Height)
        'Estableciendo Texto de Pestaña
        e.Graphics.DrawString(TabPages(Index).Text, Font, Brushes.Black, rect.X + 5, rect.Y + 5)
        bknfill.Dispose()
    End Sub
    'Pintura de Línea en la parte inferior
    Private Sub PaintBottomLine(ByVal e As PaintEventArgs)
        ' The first line runs just under the headers with a 4-pixel inset at each side: with
        ' rect.Height 20 and width 300 it goes from (4,22) to (296,22). The second line marks the
        ' bottom edge.
        Dim Pointfrom1F As Point = New Point(4, rect.Height + 2)
        Dim Pointfrom1V As Point = New Point(Me.Width - 4, rect.Height + 2)
        Dim pen As New Pen(Brushes.Orange, 3)
        e.Graphics.DrawLine(pen, Pointfrom1F, Pointfrom1V)

        Dim Pointfrom1F1 As Point = New Point(4, Me.Height - 3)
        Dim Pointfrom1V1 As Point = New Point(Me.Width - 4, Me.Height - 3)
        e.Graphics.DrawLine(pen, Pointfrom1F1, Pointfrom1V1)
        pen.Dispose()
    End Sub
    'Pintura del Control
    Private Sub PaintControlBackground(ByVal e As PaintEventArgs)
        Dim bkBrush1 As Brush = New SolidBrush(DataModule.ControlColorDark)
        e.Graphics.FillRectangle(bkBrush1, New Rectangle(0, 0, Me.Width, Me.Height))
        bkBrush1.Dispose()
    End Sub
    'establecer iconos
    Private Sub PaintTabIcon(ByVal e As System.Drawing.Graphics, ByVal Index As Integer)
        Dim image As Image = Nothing
        ' ImageIndex takes precedence over ImageKey, and both require ImageList to be set.
        If TabPages(Index).ImageIndex > -1 AndAlso ImageList IsNot Nothing Then
            image = ImageList.Images(TabPages(Index).ImageIndex)
        ElseIf TabPages(Index).ImageKey.Trim.Length > 0 AndAlso ImageList IsNot Nothing Then
            image = ImageList.Images(TabPages(Index).ImageKey)
        End If
        'ubicacion del icono
        If image IsNot Nothing Then
            Dim R As Rectangle = Me.GetTabRect(Index)
            Dim InUn As New Bitmap(image, 15, 15)
            ' The icon is a square of side Height-2 at y 3, ending 4 pixels before the header's
            ' right edge: with Right 100 and Height 20 it is drawn at x 78, 18 pixels wide.
            e.DrawImage(image, CInt(R.Right - R.Height - 4), 3, CInt(R.Height - 2), CInt(R.Height - 2))
            InUn.Dispose()
        End If
    End Sub

    Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
        Me.isMouseInControlBounds = False

        ' Each page's tooltip is hidden, and one repaint is requested if the last pointer position
        ' lay inside a page's display rectangle, which removes the hover highlight.
        For i As Integer = 0 To TabPages.Count - 1
            ToolTip1.Hide(TabPages(i))
            If TabPages(i).DisplayRectangle.Contains(pt) Then
                Me.Invalidate()
                Exit For
            End If

        Next
        MyBase.OnMouseLeave(e)

    End Sub

    Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
        ' A repaint is requested only while the pointer lies inside some page's DisplayRectangle.
        pt = e.Location

        For i As Integer = 0 To TabPages.Count - 1
            If TabPages(i).DisplayRectangle.Contains(pt) Then
                Me.Invalidate()
                Exit For
            End If
        Next
        MyBase.OnMouseMove(e)
    End Sub
    Protected Overrides Sub OnMouseEnter(ByVal e As EventArgs)
        Me.isMouseInControlBounds = True
        MyBase.OnMouseEnter(e)
    End Sub
    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        For i As Integer = 0 To TabPages.Count - 1
            'rectangulo donde el usuario debe hacer clic
            Try
                Dim tabRect As Rectangle = Me.GetTabRect(i)
                ' With Right 100 and Height 20 the close square is at x 58, y 3 and 18 pixels
                ' wide, so it ends 24 pixels before the header's right edge, ahead of the icon at
                ' x 78.
                Dim tabCloser As Rectangle = New Rectangle(tabRect.Right - tabRect.Height - 25, 3, tabRect.Height - 2, tabRect.Height - 2)
                ' The test uses pt, the last OnMouseMove position, rather than e.Location, and
                ' only the left button counts.
                If e.Button = MouseButtons.Left AndAlso tabCloser.Contains(pt) Then
                    Me.MouseClickState1 = True
                    Me.Invalidate()
                    ' An exception thrown by GetTabRect or by a CloseButtom handler is caught by
                    ' the Try, and the loop goes on to the next index.
                    RaiseCloseButton(e)
                End If
            Catch ex As Exception
            End Try
        Next
        MyBase.OnMouseDown(e)
    End Sub
    Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
        ' Every mouse up clears the pressed flag and repaints, whether or not a close square was
        ' hit.
        Me.MouseClickState1 = False
        Me.Invalidate()
        MyBase.OnMouseUp(e)
    End Sub
    ''' <summary>
    ''' Returns the first page of the given control whose header rectangle contains the point, or
    ''' Nothing if there is none; the parameter pt hides the field of the same name.
    ''' </summary>
    Public Function GetTabPageSelected(ByVal pt As Point, ByVal TabControl As TabControl) As TabPage
        Dim res As TabPage = Nothing

        For i As Integer = 0 To TabControl.TabPages.Count - 1
            If TabControl.GetTabRect(i).Contains(pt) Then
                res = TabControl.TabPages(i)
                Exit For

            End If
        Next

        Return res

    End Function
End Class
