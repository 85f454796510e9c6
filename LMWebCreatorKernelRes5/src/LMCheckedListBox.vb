''' <summary>
''' Owner-drawn list box that shows a drawn checkbox, an optional bitmap and a name in each row. It
''' keeps its data in three parallel stores, all appended in the same order: the 1-based collections
''' m_names and m_images and the 0-based m_checks array. Each list item is only an integer slot into
''' those stores, so Items(row) maps a displayed row to its data, and Insert can place a row
''' anywhere while its data still goes at the end. DrawItem paints each row and records where the
''' checkbox sits. MouseUp uses that position to hit-test clicks, toggle the state and raise
''' CheckedItemsChanged with the row and its new value.
''' </summary>
Public Class LMCheckedListBox

    ''' <summary>
    ''' Raised with the displayed row index and the new check value, 0 or 1, after a toggle by click
    ''' or a SetItemChecked call.
    ''' </summary>
    Public Event CheckedItemsChanged(ByVal index As Integer, ByVal newval As Integer)

    Private m_names As Object = New Collection
    Private m_images As Object = New Collection
    ''' <summary>
    ''' Check state per storage slot, where 1 means checked; it is Nothing until the first Add or
    ''' Insert, and again after ItemsClear.
    ''' </summary>
    Private m_checks() As Integer
    ''' <summary>
    ''' cx, cy and cwh hold the checkbox's left edge, its top offset inside a row and its side
    ''' length; every DrawItem call overwrites them, so they describe the last row painted.
    ''' </summary>
    Private cx As Integer
    Private cy As Integer
    Private cwh As Integer
    Private propCheckOnClick As Boolean

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Empties the list and all three stores together, so slot numbers restart at 0 for the next
    ''' Add.
    ''' </summary>
    Public Sub ItemsClear()
        Me.Items.Clear()
        ' Collection is 1-based, so removing item 1 over and over drains it.
        While m_names.Count
            m_names.Remove(1)
        End While
        While m_images.Count
            m_images.Remove(1)
        End While
        ' Erase leaves m_checks as Nothing, which Add then treats as an empty array.
        Erase m_checks
    End Sub

    ''' <summary>
    ''' Stores the data at the next free slot and adds a row whose value is that slot; the third
    ''' Add, for example, stores at slot 2 and adds the item 2. A nonzero lbitmap is read as a GDI
    ''' bitmap handle.
    ''' </summary>
    Public Sub Add(ByVal name As String, ByVal check As Integer, ByVal lbitmap As Integer)
        Dim limite As Integer
        Dim hbm As System.IntPtr
        Dim img As System.Drawing.Image

        m_names.Add(name)
        ' A Nothing entry keeps m_images aligned with m_names, so one slot number indexes both.
        If lbitmap = 0 Then
            m_images.Add(Nothing) 'empty image is included
        Else
            hbm = New System.IntPtr(lbitmap)
            ' FromHbitmap makes a managed copy; the clone is kept and the temporary image
            ' released, while the handle itself is not freed here.
            img = System.Drawing.Image.FromHbitmap(hbm)
            m_images.Add(img.Clone)
            img.Dispose()
        End If
        If (m_checks Is Nothing) Then
            limite = 0
        Else
            limite = UBound(m_checks) + 1
        End If
        ' ReDim Preserve grows the array by one and keeps the existing states.
        ReDim Preserve m_checks(limite)
        m_checks(limite) = check
        Me.Items.Add(Me.Items.Count)
    End Sub

    ''' <summary>
    ''' Unlike Add's row, this one goes in at Index while its data still goes to the end of the
    ''' stores. With slots 0 and 1 shown, Insert(0, ...) stores at slot 2 and the rows then read 2,
    ''' 0, 1.
    ''' </summary>
    Public Sub Insert(ByVal Index As Integer, ByVal name As String, ByVal check As Integer, ByVal lbitmap As Integer)
        Dim limite As Integer
        Dim hbm As System.IntPtr
        Dim img As System.Drawing.Image

        m_names.Add(name)
        If lbitmap = 0 Then
            m_images.Add(Nothing) 'empty image is included
        Else
            hbm = New System.IntPtr(lbitmap)
            img = System.Drawing.Image.FromHbitmap(hbm)
            m_images.Add(img.Clone)
            img.Dispose()
        End If
        If (m_checks Is Nothing) Then
            limite = 0
        Else
            limite = UBound(m_checks) + 1
        End If
        ReDim Preserve m_checks(limite)
        m_checks(limite) = check
        Me.Items.Insert(Index, Me.Items.Count)
    End Sub

    Public Function CheckedItemsCount() As Integer
        Dim i As Integer
        Dim count As Integer

        count = 0
        For i = 0 To UBound(m_checks)
            If m_checks(i) = 1 Then
                count = count + 1
            End If
        Next
        CheckedItemsCount = count
    End Function

    ''' <summary>
    ''' Returns the name of the checked entry at zero-based position count among checked slots. The
    ''' order is storage order, which differs from display order after Insert. Returns Nothing if
    ''' there are fewer checked entries.
    ''' </summary>
    Public Function GetCheckedItem(ByVal count As Integer) As String
        Dim i As Integer
        Dim c As Integer

        c = 0
        For i = 0 To UBound(m_checks)
            If m_checks(i) = 1 Then
                If c = count Then
                    ' Slot i maps to m_names(i + 1) because the collection is 1-based.
                    GetCheckedItem = m_names(i + 1)
                    Exit Function
                End If
                c = c + 1
            End If
        Next
    End Function

    ''' <summary>
    ''' index is a display row; out-of-range values are ignored without raising the event, and
    ''' Refresh repaints so the box shows the new state.
    ''' </summary>
    Public Sub SetItemChecked(ByVal index As Integer, ByVal check As Boolean)
        If index < 0 Or index >= Me.Items.Count Then
            Exit Sub
        End If
        If Not check Then
            m_checks(Me.Items(index)) = 0
        Else
            m_checks(Me.Items(index)) = 1
        End If
        RaiseEvent CheckedItemsChanged(index, m_checks(Me.Items(index)))
        Me.Refresh()
    End Sub


    ''' <summary>
    ''' index is a display row, mapped to its slot and then shifted by one for the 1-based
    ''' collection.
    ''' </summary>
    Public Function GetNameItem(ByVal index As Integer) As String
        GetNameItem = m_names(Me.Items(index) + 1)
    End Function

    Private Sub LMCheckedListBox_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles MyBase.DrawItem
        Dim checkColumnWidth As Object
        Dim buttonSize As Object
        Dim checked As Boolean
        Dim textFont As System.Drawing.Font
        Dim dx, dy, ddx As Integer  'coordinates of rectangle
        Dim checkPen As Object 'pen use to draw rectangle arround checkbox
        Dim img As System.Drawing.Image
        Dim imageRect As System.Drawing.Rectangle
        Dim textColor As Color
        Dim itemText As String
        Dim itemBrush As System.Drawing.SolidBrush

        If Me.Items.Count <= 0 Then
            Exit Sub
        End If
        If e.Index < 0 Then
            Exit Sub
        End If
        If e.Index >= Me.Items.Count Then 'just draw background in last line of list box
            e.DrawBackground()
            Exit Sub
        End If

        If (e.State And DrawItemState.Selected) Then
            itemBrush = New System.Drawing.SolidBrush(SystemColors.Highlight)
            e.Graphics.FillRectangle(itemBrush, e.Bounds.X, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height)
            itemBrush.Dispose()
            textColor = SystemColors.HighlightText
        Else
            e.DrawBackground()
            textColor = SystemColors.WindowText
        End If

        ' Image side length, two pixels less than the row height.
        ddx = e.Bounds.Height - 2 '18 default height is 16

        checkColumnWidth = 40 'x pos for button
        buttonSize = 10 'width height for button
        ' Centres the box in the 40-pixel column and vertically; with a 16-pixel row, dx = X + 15
        ' and dy = Y + 3. The Object operands make these Double results, which are rounded on
        ' assignment.
        dx = e.Bounds.X + (checkColumnWidth - buttonSize) / 2
        dy = e.Bounds.Y + (e.Bounds.Height - buttonSize) / 2
        ' These values are kept for the hit test in MouseUp; cy is taken from the top of the row.
        cx = dx
        cy = dy - e.Bounds.Y
        cwh = buttonSize

        ' Any nonzero state converts to True.
        checked = m_checks(Me.Items(e.Index))

        itemBrush = New System.Drawing.SolidBrush(SystemColors.Window)
        ' A window-coloured square, slightly larger than the box, is painted under the gray
        ' outline so the box stays light even on a highlighted row.
        e.Graphics.FillRectangle(itemBrush, dx - 1, dy - 1, buttonSize + 3, buttonSize + 3)
        itemBrush.Dispose()
        e.Graphics.DrawRectangle(Pens.DarkGray, dx, dy, buttonSize, buttonSize)

        ' The tick is drawn as three stacked two-segment strokes, one pixel apart, to thicken it.
        If checked Then
            checkPen = New Pen(Color.Black, 1.0!)
            e.Graphics.DrawLine(checkPen, dx + 2, dy + 5, dx + 4, dy + 7)
            e.Graphics.DrawLine(checkPen, dx + 4, dy + 7, dx + 8, dy + 3)

            e.Graphics.DrawLine(checkPen, dx + 2, dy + 6, dx + 4, dy + 8)
            e.Graphics.DrawLine(checkPen, dx + 4, dy + 8, dx + 8, dy + 4)

            e.Graphics.DrawLine(checkPen, dx + 2, dy + 7, dx + 4, dy + 9)
            e.Graphics.DrawLine(checkPen, dx + 4, dy + 9, dx + 8, dy + 5)
            checkPen.Dispose()
        End If

        ' The image starts right after the check column and one pixel below the row top.
        dx = e.Bounds.X + checkColumnWidth
        dy = e.Bounds.Y + 1
        img = m_images(Me.Items(e.Index) + 1)

        If Not (img Is Nothing) Then
            imageRect = New System.Drawing.Rectangle(dx, dy, ddx, ddx)
            e.Graphics.DrawImage(img, imageRect, 0, 0, img.Width, img.Height, GraphicsUnit.Pixel)
        End If

        'display of the text
        textFont = New Font("Arial", 8.0!)
        ' Text starts five pixels after the image area whether or not an image was drawn, at X +
        ' 59 for a 16-pixel row, and is centred vertically using the control's font.
        dx = dx + ddx + 5
        dy = e.Bounds.Y + (e.Bounds.Height - Me.Font.Height) / 2
        itemText = m_names(Me.Items(e.Index) + 1)
        itemBrush = New System.Drawing.SolidBrush(textColor)
        e.Graphics.DrawString(itemText, Me.Font, itemBrush, New PointF(dx, dy))
        itemBrush.Dispose()

        If (e.State And DrawItemState.Focus) Then
            e.DrawFocusRectangle()
        End If
    End Sub

    ''' <summary>
    ''' Any state other than 1 becomes 1, so a toggle also turns odd values passed to Add into 1.
    ''' </summary>
    Private Sub InverteCheckState(ByVal Index As Integer)
        If m_checks(Me.Items(Index)) = 1 Then
            m_checks(Me.Items(Index)) = 0
        Else
            m_checks(Me.Items(Index)) = 1
        End If
        RaiseEvent CheckedItemsChanged(Index, m_checks(Me.Items(Index)))
        Me.Refresh()
    End Sub

    Private Sub LMCheckedListBox_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        Dim i As Integer
        Dim mouseY As Integer

        ' Converts the click to a row: with ItemHeight 16 and e.Y = 37, the row is 2 below
        ' TopIndex, and mouseY then comes out as 5 pixels into that row.
        i = Math.Floor(e.Y / Me.ItemHeight)
        i = Me.TopIndex + i
        If i < 0 Or i >= Me.Items.Count Then
            Exit Sub
        End If
        mouseY = e.Y - Me.ItemHeight * (i - Me.TopIndex)
        ' With CheckOnClick, a click anywhere on the row toggles it; otherwise only a click inside
        ' the box does, at the stored place within the row.
        If propCheckOnClick Then
            InverteCheckState(i)
        Else
            ' Tests against the box position from the last paint, which relies on every row
            ' sharing the same layout.
            If e.X >= cx And e.X < cx + cwh And mouseY >= cy And mouseY < cy + cwh Then
                InverteCheckState(i)
            End If
        End If
    End Sub

    Public Property CheckOnClick() As Boolean
        Get
            CheckOnClick = propCheckOnClick
        End Get
        Set(ByVal Value As Boolean)
            propCheckOnClick = Value
        End Set
    End Property
End Class
