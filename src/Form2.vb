''' <summary>
''' Shows a notice on load that the window does nothing, and owner-draws each tab of TabControl1 as
''' a dark rectangle with centered khaki text, rotating the drawing when the tabs sit on the left or
''' right side.
''' </summary>
Public Class Form2

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        MsgBox("This window is a design concept, and is completely non-functional.")

    End Sub

    Private Sub TabControl1_DrawItem(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.DrawItemEventArgs) _
    Handles TabControl1.DrawItem

        ' Get the item from the collection.
        Dim _Tabpage As TabPage = TabControl1.TabPages(e.Index)

        ' Get the real bounds for the tab rectangle.
        Dim _TabRect As Rectangle = TabControl1.GetTabRect(e.Index)

        Dim _TabBrush As New SolidBrush(Color.FromArgb(46, 46, 46))
        Dim _TextBrush As New SolidBrush(Color.Khaki)

        Dim _StringFlags As New StringFormat
        _StringFlags.Alignment = StringAlignment.Center
        _StringFlags.LineAlignment = StringAlignment.Center

        ' If we are currently painting the Selected Tab...
        If (e.State And DrawItemState.Selected) <> 0 Then

            ' These colors match the ones set above, so a selected tab differs only by being two
            ' pixels larger on each side.
            _TabBrush.Color = Color.FromArgb(46, 46, 46)

            _TextBrush.Color = Color.Khaki

            ' Make the Rect Slightly Big
            _TabRect.Inflate(2, 2)

        End If

        If TabControl1.Alignment = TabAlignment.Left Or _
        TabControl1.Alignment = TabAlignment.Right Then

            Dim RotateAngle As Single
            RotateAngle = 90
            ' Left-side tabs turn 270 degrees and right-side tabs 90, so text runs along the edge.
            If TabControl1.Alignment = TabAlignment.Left Then _
               RotateAngle = 270

            ' The origin moves to the tab's center and the rectangle is rebuilt around it with
            ' width and height swapped; a 20x80 tab becomes (-40,-10,80,20).
            Dim cp As New PointF(_TabRect.Left + _
              (_TabRect.Width \ 2), _
              _TabRect.Top + (_TabRect.Height \ 2))
            e.Graphics.TranslateTransform(cp.X, cp.Y)
            e.Graphics.RotateTransform(RotateAngle)
            _TabRect = New Rectangle(-(_TabRect.Height \ 2), -(_TabRect.Width \ 2), _
              _TabRect.Height, _TabRect.Width)

        End If

        ' Draw the Tab.
        e.Graphics.FillRectangle(_TabBrush, _TabRect)
        e.Graphics.DrawString(_Tabpage.Text, e.Font, _
          _TextBrush, _TabRect, _StringFlags)

        ' Dispose of the brushes.
        e.Graphics.ResetTransform()
        ' The brushes and format are created anew on every DrawItem call, so each is released
        ' here.
        _TabBrush.Dispose()
        _TextBrush.Dispose()
        _StringFlags.Dispose()

    End Sub

    Private Sub GroupBox1_Enter(sender As System.Object, e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

End Class
