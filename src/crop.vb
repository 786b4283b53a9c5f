''' <summary>
''' Lets the user drag a rectangle over the image in p and copies that region into pbcrop. MouseDown
''' records the start corner and builds the pen. MouseMove tracks the shared width and height and
''' draws the outline. MouseUp and btncrop both cut the region from a copy of the image resized to
''' p's size. Button1 hands the result to Form1, saves it under a generated name and adds it to
''' Form1's lists, while Button3 saves it to a path the user picks.
''' </summary>
Public Class crop

    Private cropBitmap As Bitmap
    ''' <summary>
    ''' Start corner and size of the selection in p's client coordinates, written by the mouse
    ''' handlers and read by the crop step.
    ''' </summary>
    Private cropX, cropY, cropWidth, cropHeight As Integer
    ''' <summary>
    ''' Rebuilt on every left-button press from the three settings below, so changing them affects
    ''' the next drag.
    ''' </summary>
    Public cropPen As Pen
    Public cropPenSize As Integer = 2
    Public cropDashStyle As System.Drawing.Drawing2D.DashStyle = Drawing2D.DashStyle.Solid
    Public cropPenColor As Color = Color.Aquamarine

    Public c As Cursors

    Private Sub btnCrop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncrop.Click
        Try
            ' Width and height are 0 before any drag and negative after a leftward or upward drag;
            ' all end here.
            If cropWidth < 1 Or cropHeight < 1 Then
                MessageBox.Show("Nothing has been cropped", "Error", MessageBoxButtons.OK, _
                                MessageBoxIcon.Error)
                Exit Sub
            End If
            Dim Rect As Rectangle = New Rectangle(cropX, cropY, cropWidth, cropHeight)
            ' The rectangle is read against this copy resized to p's width and height; for
            ' example, a 2000-pixel-wide image in a 500-wide box is shrunk to 500 before cutting.
            Dim bitmap1 As Bitmap = _
            New Bitmap(p.Image, p.Width, p.Height)
            cropBitmap = New Bitmap(cropWidth, cropHeight)
            Dim G As Graphics = Graphics.FromImage(cropBitmap)
            G.DrawImage(bitmap1, 0, 0, Rect, GraphicsUnit.Pixel)
            G.Dispose()
            bitmap1.Dispose()
            pbcrop.Image = cropBitmap
        Catch ex As Exception
            MessageBox.Show(ex.Message, " Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub p_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles p.MouseDown
        Try
            If e.Button = Windows.Forms.MouseButtons.Left Then
                cropX = e.X
                cropY = e.Y
                ' Clearing the size means a click without a drag leaves 0 by 0, which both crop
                ' checks reject.
                cropWidth = 0
                cropHeight = 0
                cropPen = New Pen(cropPenColor, cropPenSize)
                cropPen.DashStyle = cropDashStyle
                Me.Cursor = Cursors.Cross
            End If
            ' Repainting erases any outline left on the control's surface by the previous drag.
            p.Refresh()
        Catch ex As Exception
            MessageBox.Show(ex.Message, " Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub p_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles p.MouseUp
        Try
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            MessageBox.Show(ex.Message, " Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Try
            ' Releasing runs the same crop as btncrop, so pbcrop updates as soon as a drag ends; a
            ' plain click or a release with any button also reaches this check and shows the
            ' message.
            If cropWidth < 1 Or cropHeight < 1 Then
                MessageBox.Show("Nothing has been cropped", "Error", MessageBoxButtons.OK, _
                                MessageBoxIcon.Error)
                Exit Sub
            End If
            Dim Rect As Rectangle = New Rectangle(cropX, cropY, cropWidth, cropHeight)
            Dim bitmap1 As Bitmap = _
            New Bitmap(p.Image, p.Width, p.Height)
            cropBitmap = New Bitmap(cropWidth, cropHeight)
            Dim G As Graphics = Graphics.FromImage(cropBitmap)
            G.DrawImage(bitmap1, 0, 0, Rect, GraphicsUnit.Pixel)
            G.Dispose()
            bitmap1.Dispose()
            pbcrop.Image = cropBitmap
        Catch ex As Exception
            MessageBox.Show(ex.Message, " Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub p_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles p.MouseMove

        Try
            If p.Image Is Nothing Then Exit Sub
            If e.Button = Windows.Forms.MouseButtons.Left Then
                ' Refreshing first leaves only the current outline, which exists on screen only
                ' and is lost at the next repaint.
                p.Refresh()
                ' Size follows the pointer; for example, start 50,40 with the pointer at 150,100
                ' gives 100 by 60.
                cropWidth = e.X - cropX
                cropHeight = e.Y - cropY
                Using G As Graphics = p.CreateGraphics()
                    G.DrawRectangle(cropPen, cropX, cropY, _
                                    cropWidth, cropHeight)
                End Using
            End If
            GC.Collect()
        Catch ex As Exception
            If Err.Number = 5 Then Exit Sub 'hack to bypass intended image size for cropping purpose.
            MessageBox.Show(ex.Message, " Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Steps the opacity down before the form is hidden.
        Me.Opacity = 0.8
        Me.Opacity = 0.7
        Me.Opacity = 0.6
        Me.Opacity = 0.5
        Me.Opacity = 0.4
        Me.Opacity = 0.3
        Me.Opacity = 0.2
        Me.Opacity = 0.1
        Form1.pic1.Image = pbcrop.Image
        Me.Hide()
        Dim file As String
        Dim title As String
        title = System.IO.Path.GetFileName(Label3.Text)
        ' Prefixes the current millisecond (0 to 999) to the title; for example, 437 and photo.jpg
        ' give 437photo.jpg, a relative path resolved against the current directory.
        file = Date.Now.Millisecond.ToString & title
        pbcrop.Image.Save(file)
        Form1.lstimagelocation.Items.Add(file)
        Form1.lstimagetitle.Items.Add(System.IO.Path.GetFileName(file))
        ' Selecting the last title points Form1's list at the entry just added.
        Form1.lstimagetitle.SelectedIndex = Form1.lstimagetitle.Items.Count - 1
        Me.Hide()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If SavePic.ShowDialog = Windows.Forms.DialogResult.OK Then
            pbcrop.Image.Save(SavePic.FileName)
        End If
    End Sub

    Private Sub crop_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub
End Class
