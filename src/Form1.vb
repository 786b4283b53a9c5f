''' <summary>
''' Keeps two index-aligned lists, lstimagetitle with file names and lstimagelocation with full
''' paths, and shows the selected image in pic1. Images come in from a file dialog, a folder read on
''' one Timer1 tick, the clipboard, or the rotate and flip commands; each of these appends to both
''' lists in the same order and then selects the new row, whose selection handler loads the preview.
''' The checked names go to the convert form with a target extension through eight near-identical
''' handlers, and the preview goes to the crop form. Three labels and two toolbar buttons switch
''' between the home, edit and convert panels. lbltab.Text holds the active tab as "1", "2" or "3",
''' and the hover handlers read it.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Runs when the form loads. When register's lblregistered label reads "false", it shows
    ''' register and disables these: the save button, every toolbar convert button except the PNG
    ''' one (ToolStripButton21), lblextension and crop's Button3. Any other text leaves everything
    ''' enabled. The menu-item twins of those convert buttons are not touched here, so they stay
    ''' clickable.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If register.lblregistered.Text = "false" Then
            register.Show()

            ToolStripButton20.Enabled = False
            ToolStripButton13.Enabled = False
            ToolStripButton19.Enabled = False
            ToolStripButton18.Enabled = False
            ToolStripButton17.Enabled = False
            ToolStripButton14.Enabled = False
            ToolStripButton11.Enabled = False
            ToolStripButton22.Enabled = False
            lblextension.Enabled = False
            crop.Button3.Enabled = False

        Else
        End If

    End Sub

    ''' <summary>
    ''' Handles both lists but always reads lstimagetitle's index, so a click in lstimagelocation
    ''' alone is snapped back to the title list's row. Copying the index makes both lists point at
    ''' one image: title row 2 selects path row 2. This only works because every import fills both
    ''' lists in the same order.
    ''' </summary>
    Private Sub lstimagetitle_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstimagetitle.SelectedIndexChanged, lstimagelocation.SelectedIndexChanged
        ' A deselection, index -1, leaves the preview as it is.
        If lstimagetitle.SelectedIndex = -1 Then Exit Sub
        ' When the location index actually changes, this handler runs again, nested inside this
        ' assignment. The inner run finds the two indexes already equal, so it goes no deeper.
        lstimagelocation.SelectedIndex = lstimagetitle.SelectedIndex
        pic1.Image = Image.FromFile(lstimagelocation.SelectedItem)
        ' For a stored path such as C:\pics\cat.png, lblimage shows cat.png and lblextension shows
        ' .png, dot included.
        lblimage.Text = IO.Path.GetFileName(lstimagelocation.SelectedItem.ToString)

        lblextension.Text = IO.Path.GetExtension(lstimagelocation.SelectedItem.ToString)

    End Sub

    ''' <summary>
    ''' The path is added before the name on purpose. Selecting the new last title row fires the
    ''' selection handler, which reads lstimagelocation at that same row. A cancelled dialog changes
    ''' nothing.
    ''' </summary>
    Private Sub OpenSingleImageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenSingleImageToolStripMenuItem.Click
        If openimage.ShowDialog() = Windows.Forms.DialogResult.OK Then
            lstimagelocation.Items.Add(openimage.FileName)
            lstimagetitle.Items.Add(IO.Path.GetFileName(openimage.FileName))
            lstimagetitle.SelectedIndex = lstimagetitle.Items.Count - 1
        End If
    End Sub

    ''' <summary>
    ''' This only points flstpng at the chosen folder. The import itself happens on the next Timer1
    ''' tick, which reads flstpng's file list and then stops the timer.
    ''' </summary>
    Private Sub OpenFolderOfImagesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenFolderOfImagesToolStripMenuItem.Click
        If openfolder.ShowDialog() = Windows.Forms.DialogResult.OK Then
            flstpng.Path = openfolder.SelectedPath
            Timer1.Start()
        End If

    End Sub

    ''' <summary>
    ''' A tab click brings its panel forward and gives the tab image only to its own backing panel:
    ''' Panel2 for home, Panel3 for edit, Panel4 for convert. It records the tab number in lbltab
    ''' and turns only its own label black.
    ''' </summary>
    Private Sub lblhome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblhome.Click
        pnlhome.BringToFront()
        Panel2.BackgroundImage = My.Resources.tab

        Panel3.BackgroundImage = My.Resources._null
        Panel4.BackgroundImage = My.Resources._null

        lbltab.Text = "1"

        lblhome.ForeColor = Color.Black
        Label2.ForeColor = Color.White
        Label1.ForeColor = Color.White

    End Sub

    ''' <summary>
    ''' Edit tab. ToolStripButton8 repeats these exact steps, so a change here must be mirrored
    ''' there.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        pnledit.BringToFront()
        Panel2.BackgroundImage = My.Resources._null
        Panel3.BackgroundImage = My.Resources.tab
        Panel4.BackgroundImage = My.Resources._null

        lbltab.Text = "2"

        lblhome.ForeColor = Color.White
        Label2.ForeColor = Color.White
        Label1.ForeColor = Color.Black

    End Sub

    ''' <summary>
    ''' Convert tab. ToolStripButton9 repeats these exact steps, so the two must be kept in step.
    ''' </summary>
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        pnlconvert.BringToFront()
        Panel2.BackgroundImage = My.Resources._null
        Panel3.BackgroundImage = My.Resources._null
        Panel4.BackgroundImage = My.Resources.tab

        lbltab.Text = "3"

        lblhome.ForeColor = Color.White
        Label2.ForeColor = Color.Black
        Label1.ForeColor = Color.White

    End Sub

    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        pnledit.BringToFront()
        Panel2.BackgroundImage = My.Resources._null
        Panel3.BackgroundImage = My.Resources.tab
        Panel4.BackgroundImage = My.Resources._null

        lbltab.Text = "2"

        lblhome.ForeColor = Color.White
        Label2.ForeColor = Color.White
        Label1.ForeColor = Color.Black

    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        pnlconvert.BringToFront()
        Panel2.BackgroundImage = My.Resources._null
        Panel3.BackgroundImage = My.Resources._null
        Panel4.BackgroundImage = My.Resources.tab

        lbltab.Text = "3"

        lblhome.ForeColor = Color.White
        Label2.ForeColor = Color.Black
        Label1.ForeColor = Color.White
    End Sub

    ''' <summary>
    ''' Acts as a one-shot folder import. It copies every name flstpng lists into both image lists
    ''' by walking flstpng's own selection, and the timer is stopped on both branches.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If flstpng.Items.Count > 0 Then
            flstpng.SelectedIndex = 0
            lstimagetitle.Items.Add(flstpng.SelectedItem)
            ' Names come from flstpng, whose Pattern limits them to the eight supported
            ' extensions. Path and name are joined with the path separator.
            lstimagelocation.Items.Add(flstpng.Path & IO.Path.DirectorySeparatorChar & flstpng.SelectedItem.ToString)
            ' Moves one row per pass until the last row is reached. With a single file the body
            ' never runs, and the first-row add above is all there is.
            While flstpng.SelectedIndex <> flstpng.Items.Count - 1
                flstpng.SelectedIndex = flstpng.SelectedIndex + 1
                lstimagetitle.Items.Add(flstpng.SelectedItem)
                lstimagelocation.Items.Add(flstpng.Path & IO.Path.DirectorySeparatorChar & flstpng.SelectedItem.ToString)
            End While
            ' For the selection below, with 3 images already listed and 4 files in the folder, the
            ' title count is 7, and 7 - 4 selects row 3, the folder's first file.
            Timer1.Stop()
            ' The first file of this folder, after any images that the list already held.
            lstimagetitle.SelectedIndex = lstimagetitle.Items.Count - flstpng.Items.Count
        Else
            ' An empty folder, or one with no files matching flstpng's pattern, adds nothing and
            ' leaves the current selection as it was.
            Timer1.Stop()
        End If
    End Sub

    ''' <summary>
    ''' Turns a clipboard image into an ordinary file, so the rest of the form can treat it like any
    ''' opened image path.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        If My.Computer.Clipboard.ContainsImage = False Then
            MsgBox("There is nothing on your clipboard to paste")
            Exit Sub
        End If
        ' The name is built from hour, minute and millisecond, padded to 2, 2 and 3 digits, with no
        ' seconds: 10:05 at 23 ms gives clipboarditem1005023.png.
        ' The file goes to the process's current directory.
        Dim filelocation As String = My.Computer.FileSystem.CurrentDirectory & IO.Path.DirectorySeparatorChar & "clipboarditem" & Date.Now.Hour.ToString("00") & Date.Now.Minute.ToString("00") & Date.Now.Millisecond.ToString("000") & ".png"

        ' The file is written before its path enters the lists. Selecting the new row makes the
        ' selection handler load it with Image.FromFile.
        My.Computer.Clipboard.GetImage.Save(filelocation)

        lstimagelocation.Items.Add(filelocation)
        lstimagetitle.Items.Add(IO.Path.GetFileName(filelocation))

        lstimagetitle.SelectedIndex = lstimagetitle.Items.Count - 1

    End Sub

    ''' <summary>
    ''' Hover feedback: MouseMove paints overtab on this tab's panel and MouseLeave clears it, but
    ''' both skip the active tab. Its tab image is therefore never replaced while hovered. The
    ''' comparison is on the text, so the click handlers must keep writing exactly "1", "2" or "3".
    ''' </summary>
    Private Sub lblhome_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblhome.MouseMove
        If lbltab.Text = "1" Then
            Exit Sub
        Else
            Panel2.BackgroundImage = My.Resources.overtab
        End If

    End Sub
    Private Sub lblhome_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblhome.MouseLeave
        If lbltab.Text = "1" Then
            Exit Sub
        Else
            Panel2.BackgroundImage = My.Resources._null
        End If

    End Sub

    ''' <summary>
    ''' Same hover rule for the edit tab, Panel3, which is active when lbltab holds "2".
    ''' </summary>
    Private Sub Label1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label1.MouseMove
        If lbltab.Text = "2" Then
            Exit Sub
        Else
            Panel3.BackgroundImage = My.Resources.overtab
        End If
    End Sub
    Private Sub Label1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.MouseLeave
        If lbltab.Text = "2" Then
            Exit Sub
        Else
            Panel3.BackgroundImage = My.Resources._null
        End If
    End Sub

    ''' <summary>
    ''' Same hover rule for the convert tab, Panel4, which is active when lbltab holds "3".
    ''' </summary>
    Private Sub Label2_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label2.MouseMove
        If lbltab.Text = "3" Then
            Exit Sub
        Else
            Panel4.BackgroundImage = My.Resources.overtab
        End If
    End Sub
    Private Sub Label2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.MouseLeave
        If lbltab.Text = "3" Then
            Exit Sub
        Else
            Panel4.BackgroundImage = My.Resources._null
        End If
    End Sub

    ''' <summary>
    ''' Proceeds whenever the list holds any item. crop's p and pbcrop receive the very Image object
    ''' pic1 shows, and Label3 gets the selected full path.
    ''' </summary>
    Private Sub ToolStripButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton10.Click
        If lstimagetitle.Items.Count = 0 Then
            MsgBox("There is nothing to crop, please select a picture")
            Exit Sub
        Else

            crop.Show()
            crop.p.Image = pic1.Image
            crop.pbcrop.Image = pic1.Image
            crop.Label3.Text = lstimagelocation.SelectedItem
        End If
    End Sub


    ''' <summary>
    ''' Rotates the preview 90 degrees clockwise, then saves it as new_ plus the source name. That
    ''' is a relative path, so the file lands in the current directory: cat.png becomes new_cat.png.
    ''' The file is then appended and selected, so the selection handler reloads the preview from
    ''' it.
    ''' </summary>
    Private Sub DegreeClockwiseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DegreeClockwiseToolStripMenuItem.Click
        ' RotateFlip changes pic1.Image in place. The preview and the image saved below are the
        ' same object. With no list item selected it does nothing.
        If lstimagelocation.SelectedItem Is Nothing Then Exit Sub
        pic1.Image.RotateFlip(RotateFlipType.Rotate90FlipNone)
        pic1.Refresh()

        Dim title As String = IO.Path.GetFileName(lstimagelocation.SelectedItem.ToString)
        Dim file As String = "new_" & title
        pic1.Image.Save(file)

        lstimagelocation.Items.Add(file)
        lstimagetitle.Items.Add(IO.Path.GetFileName(file))
        lstimagetitle.SelectedIndex = lstimagetitle.Items.Count - 1
    End Sub

    ''' <summary>
    ''' Follows the clockwise command step for step, with a 270-degree turn, which is 90 degrees
    ''' anticlockwise. It also rotates pic1.Image in place.
    ''' </summary>
    Private Sub DegreeAnticlockwiseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DegreeAnticlockwiseToolStripMenuItem.Click
        If lstimagelocation.SelectedItem Is Nothing Then Exit Sub
        pic1.Image.RotateFlip(RotateFlipType.Rotate270FlipNone)
        pic1.Refresh()

        Dim title As String = IO.Path.GetFileName(lstimagelocation.SelectedItem.ToString)
        Dim file As String = "new_" & title
        pic1.Image.Save(file)

        lstimagelocation.Items.Add(file)
        lstimagetitle.Items.Add(IO.Path.GetFileName(file))
        lstimagetitle.SelectedIndex = lstimagetitle.Items.Count - 1
    End Sub

    ''' <summary>
    ''' Uses the same save-and-select path as the rotations and mirrors left to right.
    ''' </summary>
    Private Sub HorizontalFlipToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HorizontalFlipToolStripMenuItem.Click
        If lstimagelocation.SelectedItem Is Nothing Then Exit Sub
        ' Flips a clone: once drawn, an image flipped in place is saved unflipped under Mono.
        pic1.Image = pic1.Image.Clone
        pic1.Image.RotateFlip(RotateFlipType.RotateNoneFlipX)
        pic1.Refresh()

        Dim title As String = IO.Path.GetFileName(lstimagelocation.SelectedItem.ToString)
        Dim file As String = "new_" & title
        pic1.Image.Save(file)

        lstimagelocation.Items.Add(file)
        lstimagetitle.Items.Add(IO.Path.GetFileName(file))

        lstimagetitle.SelectedIndex = lstimagetitle.Items.Count - 1
    End Sub

    ''' <summary>
    ''' Mirrors top to bottom, working on a clone as the horizontal flip does.
    ''' </summary>
    Private Sub VerticleFlipToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerticleFlipToolStripMenuItem.Click
        If lstimagelocation.SelectedItem Is Nothing Then Exit Sub
        pic1.Image = pic1.Image.Clone
        pic1.Image.RotateFlip(RotateFlipType.RotateNoneFlipY)
        pic1.Refresh()
        Dim title As String = IO.Path.GetFileName(lstimagelocation.SelectedItem.ToString)
        Dim file As String = "new_" & title
        pic1.Image.Save(file)

        lstimagelocation.Items.Add(file)
        lstimagetitle.Items.Add(IO.Path.GetFileName(file))
        lstimagetitle.SelectedIndex = lstimagetitle.Items.Count - 1
    End Sub


    ''' <summary>
    ''' Needs at least one checked image, yet what it writes is the current preview, pic1.Image, to
    ''' the path picked in SavePic. Cancelling the dialog writes nothing.
    ''' </summary>
    Private Sub ToolStripButton13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton13.Click

        If lstimagetitle.CheckedItems.Count = 0 Then
            MsgBox("Please select some images to convert")
            Exit Sub
        Else
            If SavePic.ShowDialog = Windows.Forms.DialogResult.OK Then
                pic1.Image.Save(SavePic.FileName)
            Else
                Exit Sub
            End If
        End If


        ' Runs once the save dialog is confirmed, so each save also writes a new_ copy to the
        ' current directory.
        Dim title As String = IO.Path.GetFileName(lstimagelocation.SelectedItem.ToString)
        Dim file As String = "new_" & title
        pic1.Image.Save(file)

        lstimagelocation.Items.Add(file)
        lstimagetitle.Items.Add(IO.Path.GetFileName(file))
        lstimagetitle.SelectedIndex = lstimagetitle.Items.Count - 1

    End Sub

    ''' <summary>
    ''' Every convert handler follows these steps and differs only in its two extension strings. It
    ''' refuses when nothing is checked and empties convert's list so an earlier batch does not
    ''' linger. It sets lblfileextension to the upper-case name and Label3 to the dotted lower-case
    ''' extension, then copies the checked titles in list order. Only the names are passed, not the
    ''' paths from lstimagelocation.
    ''' </summary>
    Private Sub ToolStripButton21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton21.Click, ConvertToPNGToolStripMenuItem.Click
        If lstimagetitle.CheckedItems.Count = 0 Then
            MsgBox("Please select some images to convert")
            Exit Sub
        End If
        convert.checkedListBox1.Items.Clear()
        convert.lblfileextension.Text = "PNG"
        convert.Show()

        ' An upper bound of Count - 1 gives exactly Count slots. For example, 3 checked names make
        ' items(0) to items(2), and CopyTo fills them starting at slot 0.
        Dim items(lstimagetitle.CheckedItems.Count - 1) As Object
        lstimagetitle.CheckedItems.CopyTo(items, 0)
        convert.checkedListBox1.Items.AddRange(items)

        convert.Label3.Text = ".png"
        ' Index 0 always exists here, because the guard above ensured at least one checked item.
        convert.checkedListBox1.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' GIF variant. Its toolbar button is disabled at load when lblregistered reads "false".
    ''' </summary>
    Private Sub ToolStripButton20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton20.Click, ConvertToGIFToolStripMenuItem.Click
        If lstimagetitle.CheckedItems.Count = 0 Then
            MsgBox("Please select some images to convert")
            Exit Sub
        End If
        convert.checkedListBox1.Items.Clear()
        convert.lblfileextension.Text = "GIF"
        convert.Show()

        Dim items(lstimagetitle.CheckedItems.Count - 1) As Object
        lstimagetitle.CheckedItems.CopyTo(items, 0)
        convert.checkedListBox1.Items.AddRange(items)

        convert.Label3.Text = ".gif"
        convert.checkedListBox1.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' JPG variant, with the same load-time disabling of its toolbar button.
    ''' </summary>
    Private Sub ToolStripButton19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton19.Click, ConvertToJPGToolStripMenuItem.Click
        If lstimagetitle.CheckedItems.Count = 0 Then
            MsgBox("Please select some images to convert")
            Exit Sub
        End If
        convert.checkedListBox1.Items.Clear()
        convert.lblfileextension.Text = "JPG"
        convert.Show()

        Dim items(lstimagetitle.CheckedItems.Count - 1) As Object
        lstimagetitle.CheckedItems.CopyTo(items, 0)
        convert.checkedListBox1.Items.AddRange(items)

        convert.Label3.Text = ".jpg"
        convert.checkedListBox1.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' JPEG variant. Unlike the JPG handler, it writes ".jpeg" to Label3.
    ''' </summary>
    Private Sub ToolStripButton18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton18.Click, ConvertToJPEGToolStripMenuItem.Click
        If lstimagetitle.CheckedItems.Count = 0 Then
            MsgBox("Please select some images to convert")
            Exit Sub
        End If
        convert.checkedListBox1.Items.Clear()
        convert.lblfileextension.Text = "JPEG"
        convert.Show()

        Dim items(lstimagetitle.CheckedItems.Count - 1) As Object
        lstimagetitle.CheckedItems.CopyTo(items, 0)
        convert.checkedListBox1.Items.AddRange(items)

        convert.Label3.Text = ".jpeg"
        convert.checkedListBox1.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' BMP variant, with the same load-time disabling of its toolbar button.
    ''' </summary>
    Private Sub ToolStripButton17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton17.Click, ConvertToBMPToolStripMenuItem.Click
        If lstimagetitle.CheckedItems.Count = 0 Then
            MsgBox("Please select some images to convert")
            Exit Sub
        End If
        convert.checkedListBox1.Items.Clear()
        convert.lblfileextension.Text = "BMP"
        convert.Show()

        Dim items(lstimagetitle.CheckedItems.Count - 1) As Object
        lstimagetitle.CheckedItems.CopyTo(items, 0)
        convert.checkedListBox1.Items.AddRange(items)

        convert.Label3.Text = ".bmp"
        convert.checkedListBox1.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' EMF variant, with the same load-time disabling of its toolbar button.
    ''' </summary>
    Private Sub ToolStripButton14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton14.Click, ConvertToEMFToolStripMenuItem.Click
        If lstimagetitle.CheckedItems.Count = 0 Then
            MsgBox("Please select some images to convert")
            Exit Sub
        End If
        convert.checkedListBox1.Items.Clear()
        convert.lblfileextension.Text = "EMF"
        convert.Show()

        Dim items(lstimagetitle.CheckedItems.Count - 1) As Object
        lstimagetitle.CheckedItems.CopyTo(items, 0)
        convert.checkedListBox1.Items.AddRange(items)

        convert.Label3.Text = ".emf"
        convert.checkedListBox1.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' WMF variant, with the same load-time disabling of its toolbar button.
    ''' </summary>
    Private Sub ToolStripButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton11.Click, ConvertToWMFToolStripMenuItem.Click
        If lstimagetitle.CheckedItems.Count = 0 Then
            MsgBox("Please select some images to convert")
            Exit Sub
        End If
        convert.checkedListBox1.Items.Clear()
        convert.lblfileextension.Text = "WMF"
        convert.Show()

        Dim items(lstimagetitle.CheckedItems.Count - 1) As Object
        lstimagetitle.CheckedItems.CopyTo(items, 0)
        convert.checkedListBox1.Items.AddRange(items)

        convert.Label3.Text = ".wmf"
        convert.checkedListBox1.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' ICO variant, with the same load-time disabling of its toolbar button.
    ''' </summary>
    Private Sub ToolStripButton22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton22.Click, ConvertToICOToolStripMenuItem.Click
        If lstimagetitle.CheckedItems.Count = 0 Then
            MsgBox("Please select some images to convert")
            Exit Sub
        End If
        convert.checkedListBox1.Items.Clear()
        convert.lblfileextension.Text = "ICO"
        convert.Show()

        Dim items(lstimagetitle.CheckedItems.Count - 1) As Object
        lstimagetitle.CheckedItems.CopyTo(items, 0)
        convert.checkedListBox1.Items.AddRange(items)

        convert.Label3.Text = ".ico"
        convert.checkedListBox1.SelectedIndex = 0

    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        options.Show()
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        help.Show()
    End Sub

    ''' <summary>
    ''' Unchecks every title row; an empty list runs the loop zero times. The checks are what the
    ''' save and convert commands test.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        For i As Integer = 0 To lstimagetitle.Items.Count - 1
            lstimagetitle.SetItemChecked(i, False)
        Next
    End Sub

    ''' <summary>
    ''' Checks every title row, the counterpart of ToolStripButton4; an empty list does nothing.
    ''' </summary>
    Private Sub ToolStripButton2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        For i As Integer = 0 To lstimagetitle.Items.Count - 1
            lstimagetitle.SetItemChecked(i, True)
        Next
    End Sub

    Private Sub ToolStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ToolStrip1.ItemClicked

    End Sub

    ''' <summary>
    ''' Clears both lists together so their rows stay aligned. pic1 and the name and extension
    ''' labels keep showing the last image.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        lstimagetitle.Items.Clear()
        lstimagelocation.Items.Clear()
    End Sub
End Class
