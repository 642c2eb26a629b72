' A Label that can be dragged with the middle mouse button and opens its url on a left click. A
' middle-button press records where inside the label it was grabbed and switches to a move cursor.
' Mouse moves then reposition the label within its parent, and release restores the cursor and
' snaps the label back to the left edge. Hovering sets the public Tickpaused flag and swaps in an
' underlined font, which leaving undoes.
Partial Public Class MovableLabel

    Inherits System.Windows.Forms.Label
    Public Tickpaused As Boolean

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    'Provides dragable labels

    Private Sub MovableLabel_HandleDestroyed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.HandleDestroyed
        Try

        Catch nullex As NullReferenceException
        End Try
    End Sub

    Private Sub MovableLabel_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.LocationChanged
    End Sub

    Private Sub MovableLabel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        If e.Button = MouseButtons.Middle Then
            Dim offset As Point
            offset.X = e.X
            offset.Y = e.Y
            ' The offset is in the label's own coordinates, so the grabbed point stays under the
            ' cursor while moving.
            m_CursorOffset = offset
            m_CurrentCursor = Me.Cursor
            Me.Cursor = Cursors.SizeAll
            m_Moving = True
        ElseIf e.Button = MouseButtons.Left Then
            ' A left click opens a nonblank url with Process.Start; a blank url does nothing.
            If url.Trim() <> "" Then Process.Start(url)
        End If
    End Sub

    Private Sub MovableLabel_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        If m_Moving Then
            Dim screenPosition As Point = Me.Parent.PointToClient(Cursor.Position)
            ' Example: cursor at parent point (120, 50), grabbed at (10, 5), gives Location (110,
            ' 45).
            Dim newPosition As Point = New Point(screenPosition.X - Me.m_CursorOffset.X, screenPosition.Y - m_CursorOffset.Y)
            Me.Location = newPosition
        End If
    End Sub

    Private Sub MovableLabel_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        ' Releasing any button ends the drag and restores the cursor saved at MouseDown.
        m_Moving = False
        Me.Cursor = m_CurrentCursor
        If e.Button = MouseButtons.Middle Then
            ' Only the vertical part of a middle-button drag survives, because X is reset to 0.
            Me.Left = 0
        End If
    End Sub

    Private Sub MovableLabel_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ParentChanged
        Try

        Catch nullex As NullReferenceException
        End Try
    End Sub

    Dim m_CursorOffset As Point
    Dim m_Moving As Boolean
    Dim m_CurrentCursor As Cursor

    Dim m_StayWithinParent As Boolean

    Public url As String = ""
    Public offsetTop As Integer = -10

    Private Sub MovableLabel_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseEnter
        Tickpaused = True


        If url.Trim() <> "" Then
            Me.Cursor = Cursors.Hand
            Dim replaced As System.Drawing.Font = Me.Font
            Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10, System.Drawing.FontStyle.Underline, Drawing.GraphicsUnit.Point, CType(178, Byte))
            ' The old font is disposed only after the label already holds the new one.
            replaced.Dispose()
        End If

    End Sub

    Private Sub MovableLabel_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseLeave
        ' Resets the cursor and the regular font whether or not a url is set.
        Tickpaused = False
        Me.Cursor = Cursors.Default
        Dim replaced As System.Drawing.Font = Me.Font
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10, System.Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(178, Byte))
        replaced.Dispose()
    End Sub

End Class
