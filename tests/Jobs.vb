''' <summary>One test for each job of the main window, driven through its controls.</summary>
Public Class Jobs

    ''' <summary>
    ''' Every read goes through Program.Forms.Form1, so once Ui.Run's Fresh has cleared the default
    ''' instances and shown the window again, each test gets the newly shown main window and not one
    ''' left over from an earlier test.
    ''' </summary>
    Private Shared ReadOnly Property Main As Global.WelriTia.Form1
        Get
            Return Program.Forms.Form1
        End Get
    End Property

    Private Shared Function Titles() As String()
        ' Titles come back in list order, and the tests compare them with ordered arrays, so a
        ' change in ordering fails them, e.g. {"a.bmp", "b.gif"} after opening a folder.
        Return Main.lstimagetitle.Items.Cast(Of Object).Select(Function(item) item.ToString()).ToArray()
    End Function

    Private Shared Function Locations() As String()
        ' The location at each index pairs with the title at the same index, and the tests check
        ' both lists side by side: file name in one, full path in the other.
        Return Main.lstimagelocation.Items.Cast(Of Object).Select(Function(item) item.ToString()).ToArray()
    End Function

    ''' <summary>The converters that stay locked while the copy is unregistered.</summary>
    Private Shared Function Locked() As ToolStripItem()
        ' Eight items: ToolStripButton21 and lblextension are left out because the start test
        ' checks them on their own (21 enabled, lblextension disabled), and the click test adds
        ' lblextension back through Concat.
        Return {Main.ToolStripButton13, Main.ToolStripButton20, Main.ToolStripButton19, Main.ToolStripButton18,
                Main.ToolStripButton17, Main.ToolStripButton14, Main.ToolStripButton11, Main.ToolStripButton22}
    End Function

    <Fact>
    Public Sub StartOpensHomeWithRegisterWindowAndLocksAllButPng()
        ' Runs right after Fresh shows the main window. It expects the register window to be
        ' visible, tab "1", and pnlhome at child index 0, the front of the z-order. Only
        ' ToolStripButton21 of the converters is enabled, and the crop window's Button3 is
        ' disabled.
        Ui.Run(Sub()
                   Assert.True(Program.Forms.register.Visible)
                   Assert.Equal("1", Main.lbltab.Text)
                   Assert.Equal(0, Main.Controls.GetChildIndex(Main.pnlhome))
                   Assert.True(Main.ToolStripButton21.Enabled)
                   Assert.All(Locked(), Sub(button) Assert.False(button.Enabled))
                   Assert.False(Main.lblextension.Enabled)
                   Assert.False(Program.Forms.crop.Button3.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub LockedConvertersOpenNothingWhenClicked()
        Ui.Run(Sub()
                   Dim folder As String = Ui.NewFolder()
                   Ui.Picture(Path.Combine(folder, "a.png"), 4, 4, Imaging.ImageFormat.Png)
                   Ui.OpenFolder(folder)
                   ' ToolStripButton2 checks every listed image (the check-all test sees the count
                   ' reach 2), so the convert window must stay shut because the items are locked,
                   ' not because nothing is checked.
                   Main.ToolStripButton2.PerformClick()
                   For Each button As ToolStripItem In Locked().Concat({Main.lblextension})
                       ' Near the right edge, where lblextension has the arrow that opens its menu.
                       Dim spot As New Point(button.Bounds.Right - 3, button.Bounds.Top + button.Height \ 2)
                       ' Raw pointer events go to the owning ToolStrip, which finds the item by
                       ' position, and Move comes first so the item is under the pointer before
                       ' Down. The spot sits 3 pixels in from the item's right edge at mid-height,
                       ' e.g. an item with Bounds from x 100 to 150 is pressed at x 147.
                       Ui.Mouse(button.Owner, "OnMouseMove", MouseButtons.None, spot.X, spot.Y)
                       Ui.Mouse(button.Owner, "OnMouseDown", MouseButtons.Left, spot.X, spot.Y)
                       Ui.Mouse(button.Owner, "OnMouseUp", MouseButtons.Left, spot.X, spot.Y)
                   Next
                   ' After all nine presses, no convert form may be open and lblextension's
                   ' drop-down must still be shut.
                   Assert.False(Application.OpenForms.Cast(Of Form).Any(Function(f) TypeOf f Is Global.WelriTia.convert))
                   Assert.False(Main.lblextension.DropDown.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub OpenSingleImageListsAndPreviewsIt()
        Ui.Run(Sub()
                   Dim file As String = Ui.Picture(Path.Combine(Ui.NewFolder(), "cat.png"), 6, 4, Imaging.ImageFormat.Png)
                   ' Answer is armed before the click because the dialog is modal: PerformClick
                   ' returns only after the dialog closes, so the timer tick that fills it in and
                   ' presses Open must already be running.
                   Ui.Answer(Sub(dialog)
                                 ' The full path goes into the first ComboBox of exactly that type
                                 ' whose text is empty; the exact-type check skips subclasses that
                                 ' OfType also yields.
                                 dialog.Controls.OfType(Of ComboBox)().First(Function(box) box.GetType() Is GetType(ComboBox) AndAlso box.Text = "").Text = file
                                 Ui.Press(dialog, "Open")
                             End Sub)
                   Main.OpenSingleImageToolStripMenuItem.PerformClick()
                   ' The title is the bare file name, the location is the full path, and the
                   ' preview keeps the 6×4 size written by Ui.Picture.
                   Assert.Equal({"cat.png"}, Titles())
                   Assert.Equal({file}, Locations())
                   Assert.Equal(New Size(6, 4), Main.pic1.Image.Size)
                   Assert.Equal("cat.png", Main.lblimage.Text)
                   Assert.Equal(".png", Main.lblextension.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub OpenFolderListsItsImagesAndPreviewsTheFirst()
        Ui.Run(Sub()
                   Dim folder As String = Ui.NewFolder()
                   ' b.gif is written before a.bmp, yet a.bmp is expected first, so the check
                   ' shows the list is in name order rather than creation order.
                   Ui.Picture(Path.Combine(folder, "b.gif"), 2, 2, Imaging.ImageFormat.Gif)
                   Ui.Picture(Path.Combine(folder, "a.bmp"), 6, 4, Imaging.ImageFormat.Bmp)
                   ' A text file that must not be listed: two titles are expected from three
                   ' files.
                   IO.File.WriteAllText(Path.Combine(folder, "notes.txt"), "not an image")
                   Ui.OpenFolder(folder)
                   Assert.Equal({"a.bmp", "b.gif"}, Titles())
                   Assert.Equal({Path.Combine(folder, "a.bmp"), Path.Combine(folder, "b.gif")}, Locations())
                   ' The 6×4 preview is a.bmp, first in the list though written second.
                   Assert.Equal(New Size(6, 4), Main.pic1.Image.Size)
               End Sub)
    End Sub

    <Fact>
    Public Sub OpenEmptyFolderAddsNothing()
        Ui.Run(Sub()
                   ' OpenFolder waits for Timer1 to stop, so the empty checks run after listing
                   ' has finished, not before it began.
                   Ui.OpenFolder(Ui.NewFolder())
                   Assert.Empty(Titles())
                   Assert.Empty(Locations())
               End Sub)
    End Sub

    ''' <summary>Puts a PNG or text on the X clipboard with xclip, which serves it until it is ended.</summary>
    Private Shared Function Clip(ByVal target As String, ByVal file As String) As Process
        ' -quiet keeps xclip running in the foreground, serving the file's bytes under the given
        ' target until the process is ended, so every caller must kill it.
        Dim start As New ProcessStartInfo("xclip", "-quiet -selection clipboard -t " & target & " -i " & file)
        start.UseShellExecute = False
        start.RedirectStandardOutput = True
        start.RedirectStandardError = True
        Dim xclip As Process = Process.Start(start)
        ' Waits until the clipboard reader agrees with what was offered, so the click cannot run
        ' before xclip owns the selection. For "image/png" it waits for True; for "UTF8_STRING" it
        ' waits for False = False, which holds once the selection carries no PNG.
        Ui.WaitFor(Function() Program.Computer.Clipboard.ContainsImage() = (target = "image/png"))
        Return xclip
    End Function

    <Fact>
    Public Sub PasteSavesListsAndPreviewsTheClipboardImage()
        Ui.Run(Sub()
                   Using xclip As Process = Clip("image/png", Ui.Picture(Path.Combine(Ui.NewFolder(), "clip.png"), 6, 4, Imaging.ImageFormat.Png))
                       ' Kill comes after the click so the image is still served while the paste
                       ' reads it; Using then disposes the Process object.
                       Main.ToolStripButton3.PerformClick()
                       xclip.Kill()
                   End Using
                   ' Fresh made the current directory a new empty folder, so its only file is the
                   ' saved paste; Single fails if the paste wrote no file or more than one.
                   Dim saved As String = Directory.GetFiles(Directory.GetCurrentDirectory()).Single()
                   ' The name is "clipboarditem" followed by digits, e.g. clipboarditem3.png.
                   Assert.Matches("^clipboarditem[0-9]+\.png$", Path.GetFileName(saved))
                   Assert.Equal({Path.GetFileName(saved)}, Titles())
                   Assert.Equal({saved}, Locations())
                   Assert.Equal(New Size(6, 4), Main.pic1.Image.Size)
               End Sub)
    End Sub

    <Fact>
    Public Sub PasteWithNoImageOnTheClipboardSaysSoAndAddsNothing()
        Ui.Run(Sub()
                   Dim text As String = Path.Combine(Ui.NewFolder(), "clip.txt")
                   IO.File.WriteAllText(text, "words")
                   Using xclip As Process = Clip("UTF8_STRING", text)
                       ' Said arms the OK answer before the click and hands back the message box's
                       ' text once the click returns.
                       Assert.Equal("There is nothing on your clipboard to paste", Ui.Said(AddressOf Main.ToolStripButton3.PerformClick))
                       xclip.Kill()
                   End Using
                   Assert.Empty(Titles())
                   ' The current directory stays empty, showing that nothing was written.
                   Assert.Empty(Directory.GetFiles(Directory.GetCurrentDirectory()))
               End Sub)
    End Sub

    <Fact>
    Public Sub TabsBringTheirPanelToTheFrontAndHoverMarksOnlyOtherTabs()
        Ui.Run(Sub()
                   ' Each check clicks, then expects the given panel at child index 0 (frontmost)
                   ' and lbltab showing that tab's number.
                   Dim check = Sub(click As Action, front As Panel, number As String)
                                   click()
                                   Assert.Equal(0, Main.Controls.GetChildIndex(front))
                                   Assert.Equal(number, Main.lbltab.Text)
                               End Sub
                   check(Sub() Ui.Mouse(Main.Label1, "OnClick", MouseButtons.Left, 1, 1), Main.pnledit, "2")
                   check(Sub() Ui.Mouse(Main.lblhome, "OnClick", MouseButtons.Left, 1, 1), Main.pnlhome, "1")
                   check(AddressOf Main.ToolStripButton8.PerformClick, Main.pnledit, "2")
                   check(AddressOf Main.ToolStripButton9.PerformClick, Main.pnlconvert, "3")
                   check(Sub() Ui.Mouse(Main.Label2, "OnClick", MouseButtons.Left, 1, 1), Main.pnlconvert, "3")
                   Assert.Equal(Color.Black, Main.Label2.ForeColor)
                   ' Assert.Same compares references, so any new assignment to Panel4's background
                   ' would fail, even of an equal image. Hovering Label2, the label of the current
                   ' tab, must leave Panel4 alone, while hovering lblhome must change Panel2.
                   Dim active As Image = Main.Panel4.BackgroundImage
                   Dim other As Image = Main.Panel2.BackgroundImage
                   Ui.Mouse(Main.Label2, "OnMouseMove", MouseButtons.None, 1, 1)
                   Ui.Mouse(Main.lblhome, "OnMouseMove", MouseButtons.None, 1, 1)
                   Assert.Same(active, Main.Panel4.BackgroundImage)
                   Assert.NotSame(other, Main.Panel2.BackgroundImage)
               End Sub)
    End Sub

    <Fact>
    Public Sub CheckAllUncheckAllAndRemoveAll()
        Ui.Run(Sub()
                   Dim folder As String = Ui.NewFolder()
                   Ui.Picture(Path.Combine(folder, "a.png"), 2, 2, Imaging.ImageFormat.Png)
                   Ui.Picture(Path.Combine(folder, "b.png"), 2, 2, Imaging.ImageFormat.Png)
                   Ui.OpenFolder(folder)
                   Main.ToolStripButton2.PerformClick()
                   Assert.Equal(2, Main.lstimagetitle.CheckedItems.Count)
                   ' A deselection keeps the preview.
                   Dim shown As Image = Main.pic1.Image
                   ' Index −1 clears the selection; the preview must still hold the very same
                   ' Image object.
                   Main.lstimagetitle.SelectedIndex = -1
                   Assert.Same(shown, Main.pic1.Image)
                   ' ToolStripButton4 unchecks every item, and ToolStripButton5 then empties both
                   ' the title and location lists.
                   Main.ToolStripButton4.PerformClick()
                   Assert.Equal(0, Main.lstimagetitle.CheckedItems.Count)
                   Main.ToolStripButton5.PerformClick()
                   Assert.Empty(Titles())
                   Assert.Empty(Locations())
               End Sub)
    End Sub

    <Fact>
    Public Sub CropCutsTheDraggedRectangleAndFinishSavesIt()
        Ui.Run(Sub()
                   Dim folder As String = Ui.NewFolder()
                   ' Ui.Picture makes the top-left quarter red, here 495 by 418 pixels (990 \ 2,
                   ' 836 \ 2), so a cut starting at (10, 10) should begin on red.
                   Ui.Picture(Path.Combine(folder, "photo.png"), 990, 836, Imaging.ImageFormat.Png)
                   Ui.OpenFolder(folder)
                   Main.ToolStripButton10.PerformClick()
                   Dim crop As Global.WelriTia.crop = Program.Forms.crop
                   Assert.True(crop.Visible)
                   ' The crop window shows the very preview Image object, not a copy of it.
                   Assert.Same(Main.pic1.Image, crop.p.Image)
                   ' Down, Move with the left button held, then Up, the order a drag produces. The
                   ' expected cut follows from it: 110 − 10 = 100 wide and 60 − 10 = 50 high.
                   Ui.Mouse(crop.p, "OnMouseDown", MouseButtons.Left, 10, 10)
                   Ui.Mouse(crop.p, "OnMouseMove", MouseButtons.Left, 110, 60)
                   Ui.Mouse(crop.p, "OnMouseUp", MouseButtons.Left, 110, 60)
                   crop.btncrop.PerformClick()
                   Assert.Equal(New Size(100, 50), crop.pbcrop.Image.Size)
                   ' Button1 saves the cut as the only file in the current directory, named digits
                   ' before the source name, e.g. 12photo.png. It becomes the last title and the
                   ' preview.
                   crop.Button1.PerformClick()
                   Dim saved As String = Directory.GetFiles(Directory.GetCurrentDirectory()).Single()
                   Assert.Matches("^[0-9]+photo\.png$", Path.GetFileName(saved))
                   Assert.Equal(Path.GetFileName(saved), Titles().Last())
                   Assert.Equal(New Size(100, 50), Main.pic1.Image.Size)
                   Using cut As New Bitmap(saved)
                       Assert.Equal(Color.Red.ToArgb(), cut.GetPixel(0, 0).ToArgb())
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub CropWithNoImagesOrNoDragSaysSo()
        Ui.Run(Sub()
                   ' With nothing listed, the message box appears and the crop window stays
                   ' hidden.
                   Assert.Equal("There is nothing to crop, please select a picture", Ui.Said(AddressOf Main.ToolStripButton10.PerformClick))
                   Assert.False(Program.Forms.crop.Visible)
                   Dim folder As String = Ui.NewFolder()
                   Ui.Picture(Path.Combine(folder, "photo.png"), 4, 4, Imaging.ImageFormat.Png)
                   Ui.OpenFolder(folder)
                   Main.ToolStripButton10.PerformClick()
                   ' Pressing btncrop before any drag gives the same message as a bad drag.
                   Assert.Equal("Nothing has been cropped", Ui.Said(AddressOf Program.Forms.crop.btncrop.PerformClick))
                   ' Up and to the right: the height is negative.
                   Ui.Mouse(Program.Forms.crop.p, "OnMouseDown", MouseButtons.Left, 10, 60)
                   ' The drag runs from (10, 60) to (110, 10): 100 wide but 10 − 60 = −50 high.
                   ' The message comes on mouse up, so Said wraps the OnMouseUp call.
                   Ui.Mouse(Program.Forms.crop.p, "OnMouseMove", MouseButtons.Left, 110, 10)
                   Assert.Equal("Nothing has been cropped", Ui.Said(Sub() Ui.Mouse(Program.Forms.crop.p, "OnMouseUp", MouseButtons.Left, 110, 10)))
               End Sub)
    End Sub

    <Fact>
    Public Sub RotateAndFlipTurnThePreviewAndSaveACopy()
        Ui.Run(Sub()
                   ' With no image open, each does nothing.
                   Array.ForEach({Main.DegreeClockwiseToolStripMenuItem, Main.DegreeAnticlockwiseToolStripMenuItem, Main.HorizontalFlipToolStripMenuItem, Main.VerticleFlipToolStripMenuItem}, Sub(item) item.PerformClick())
                   ' None of the four menu items adds a list entry while nothing is open.
                   Assert.Empty(Titles())
                   Dim folder As String = Ui.NewFolder()
                   Ui.Picture(Path.Combine(folder, "a.png"), 2, 2, Imaging.ImageFormat.Png)
                   Ui.OpenFolder(folder)
                   ' Reads the four pixels of a 2×2 image as top-left, top-right, bottom-left,
                   ' bottom-right. It compares ARGB integers because Color equality also compares
                   ' names, and Color.Red would not equal a pixel read back with the same value.
                   Dim corners = Function(image As Bitmap) {image.GetPixel(0, 0), image.GetPixel(1, 0), image.GetPixel(0, 1), image.GetPixel(1, 1)}.Select(Function(c) c.ToArgb())
                   Dim turn = Sub(item As ToolStripMenuItem, name As String, colours As Color())
                                  Main.pic1.Refresh()
                                  item.PerformClick()
                                  ' Each step adds a copy named "new_" plus the last entry's name,
                                  ' saved in the current directory. The preview and the saved file
                                  ' must both show the expected corners.
                                  Assert.Equal(name, Titles().Last())
                                  Assert.Equal(name, Locations().Last())
                                  Assert.Equal(colours.Select(Function(c) c.ToArgb()), corners(DirectCast(Main.pic1.Image, Bitmap)))
                                  Using saved As New Bitmap(Path.Combine(Directory.GetCurrentDirectory(), name))
                                      Assert.Equal(colours.Select(Function(c) c.ToArgb()), corners(saved))
                                  End Using
                              End Sub
                   ' The source reads red, blue over green, white. Turning it clockwise gives
                   ' green, red over white, blue.
                   turn(Main.DegreeClockwiseToolStripMenuItem, "new_a.png", {Color.Green, Color.Red, Color.White, Color.Blue})
                   ' Anticlockwise on the turned copy gives red, blue over green, white, the
                   ' original again. The doubled "new_" shows it worked on the last copy, not the
                   ' source.
                   turn(Main.DegreeAnticlockwiseToolStripMenuItem, "new_new_a.png", {Color.Red, Color.Blue, Color.Green, Color.White})
                   ' A horizontal flip of red, blue over green, white gives blue, red over white,
                   ' green.
                   turn(Main.HorizontalFlipToolStripMenuItem, "new_new_new_a.png", {Color.Blue, Color.Red, Color.White, Color.Green})
                   ' A vertical flip of that gives white, green over blue, red.
                   turn(Main.VerticleFlipToolStripMenuItem, "new_new_new_new_a.png", {Color.White, Color.Green, Color.Blue, Color.Red})
               End Sub)
    End Sub

    ''' <summary>Opens a folder of a GIF and a BMP, checks both, and clicks to PNG.</summary>
    Private Shared Function OpenConvertOnTwoImages() As Global.WelriTia.convert
        Dim folder As String = Ui.NewFolder()
        ' The sizes differ (4×2 and 2×4), so the converted files can be told apart by size.
        Ui.Picture(Path.Combine(folder, "cat.gif"), 4, 2, Imaging.ImageFormat.Gif)
        Ui.Picture(Path.Combine(folder, "dog.bmp"), 2, 4, Imaging.ImageFormat.Bmp)
        Ui.OpenFolder(folder)
        Main.ToolStripButton2.PerformClick()
        ' ToolStripButton21 is the one converter left enabled; it opens the convert window on the
        ' two checked images.
        Main.ToolStripButton21.PerformClick()
        Return Program.Forms.convert
    End Function

    ''' <summary>Browse in the Convert Images window, picking this folder.</summary>
    Private Shared Sub Browse(ByVal convert As Global.WelriTia.convert, ByVal folder As String)
        ' SelectedPath is set before the folder dialog opens from Button3; the armed answer then
        ' just presses OK.
        convert.openfolder.SelectedPath = folder
        Ui.Answer(Sub(dialog) Ui.Press(dialog, "OK"))
        convert.Button3.PerformClick()
    End Sub

    <Fact>
    Public Sub ToPngSavesEachCheckedImageInTheChosenFolder()
        Ui.Run(Sub()
                   Dim convert As Global.WelriTia.convert = OpenConvertOnTwoImages()
                   Assert.True(convert.Visible)
                   ' The convert window lists the checked images' file names in list order.
                   Assert.Equal({"cat.gif", "dog.bmp"}, convert.checkedListBox1.Items.Cast(Of String))
                   Dim parent As String = Ui.NewFolder()
                   ' The output goes to a subfolder "out", so the later check can show nothing was
                   ' written beside it in parent.
                   Dim target As String = Directory.CreateDirectory(Path.Combine(parent, "out")).FullName
                   Browse(convert, target)
                   Dim asked As String = Nothing
                   Ui.Answer(Sub(box)
                                 asked = Ui.Message(box)
                                 Ui.Press(box, "No")
                             End Sub)
                   convert.Button1.PerformClick()
                   ' After the question is answered "No", the window disposes itself; WaitFor
                   ' pumps messages until then, failing after 10 seconds.
                   Ui.WaitFor(Function() convert.IsDisposed)
                   Assert.Equal("Conversion is complete, do you want to open the location where they are stored", asked)
                   ' The names are sorted before comparing, because GetFiles gives no set order.
                   Assert.Equal({"cat.png", "dog.png"}, Directory.GetFiles(target).Select(AddressOf Path.GetFileName).OrderBy(Function(n) n))
                   Assert.Equal({target}, Directory.GetFileSystemEntries(parent))
                   Using cat As Image = Image.FromFile(Path.Combine(target, "cat.png")), dog As Image = Image.FromFile(Path.Combine(target, "dog.png"))
                       ' Both outputs are real PNG data and keep their sizes, 4×2 and 2×4.
                       Assert.Equal(Imaging.ImageFormat.Png, cat.RawFormat)
                       Assert.Equal(New Size(4, 2), cat.Size)
                       Assert.Equal(New Size(2, 4), dog.Size)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub ConvertWithNothingCheckedSaysSo()
        Ui.Run(Sub()
                   ' With no image checked, ToolStripButton21 shows the message and the convert
                   ' window stays hidden.
                   Assert.Equal("Please select some images to convert", Ui.Said(AddressOf Main.ToolStripButton21.PerformClick))
                   Assert.False(Program.Forms.convert.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub CancelClosesConvertImagesWithoutConverting()
        Ui.Run(Sub()
                   Dim convert As Global.WelriTia.convert = OpenConvertOnTwoImages()
                   Dim target As String = Ui.NewFolder()
                   Browse(convert, target)
                   ' Button2 closes and disposes the window, and the chosen folder stays empty.
                   convert.Button2.PerformClick()
                   Assert.True(convert.IsDisposed)
                   Assert.Empty(Directory.GetFileSystemEntries(target))
               End Sub)
    End Sub

    <Fact>
    Public Sub ChosenConversionFolderIsKeptForTheNextConvertWindow()
        Ui.Run(Sub()
                   Dim convert As Global.WelriTia.convert = OpenConvertOnTwoImages()
                   Dim target As String = Ui.NewFolder()
                   Browse(convert, target)
                   ' Browsing writes the folder both to the conversionpath setting and to the
                   ' options window's TextBox1.
                   Assert.Equal(target, Global.WelriTia.My.MySettings.Default.conversionpath)
                   Assert.Equal(target, Program.Forms.options.TextBox1.Text)
                   convert.Button2.PerformClick()
                   ' The convert window is reopened after Button2 closed it; its TextBox1 must
                   ' start from the stored setting.
                   Main.ToolStripButton21.PerformClick()
                   Assert.Equal(target, Program.Forms.convert.TextBox1.Text)
                   ' Typing in the convert window writes back to the setting and to the options
                   ' window.
                   Program.Forms.convert.TextBox1.Text = "typed"
                   Assert.Equal("typed", Global.WelriTia.My.MySettings.Default.conversionpath)
                   Assert.Equal("typed", Program.Forms.options.TextBox1.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub HelpOpensTheHelpWindow()
        Ui.Run(Sub()
                   ' ToolStripButton6 shows the help window, whose title must be "Help".
                   Main.ToolStripButton6.PerformClick()
                   Assert.True(Program.Forms.help.Visible)
                   Assert.Equal("Help", Program.Forms.help.Text)
               End Sub)
    End Sub
End Class
