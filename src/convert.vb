''' <summary>
''' Batch-saves a list of images into a chosen folder in one output format, showing progress on the
''' converting form. Button3 picks the target folder, Button1 shows converting and starts Timer1,
''' and the first tick walks checkedListBox1 from top to bottom, saving pic1.Image once per item.
''' Each index change runs the SelectedIndexChanged handler, which passes the item on to
''' Form1.lstimagetitle and copies Form1.pic1.Image into pic1, so each save writes whatever Form1
''' shows for that item. The folder path in TextBox1 is mirrored into options.TextBox1. When the
''' walk ends the user may open the folder, and the form closes either way.
''' </summary>
Public Class convert

    Private Sub pic1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic1.Click

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Opacity is lowered in steps from 0.8 to 0.1 and the form is then closed; Timer1_Tick
        ' ends with the same sequence, and all steps run back to back within one handler.
        Me.Opacity = 0.8
        Me.Opacity = 0.7
        Me.Opacity = 0.6
        Me.Opacity = 0.5
        Me.Opacity = 0.4
        Me.Opacity = 0.3
        Me.Opacity = 0.2
        Me.Opacity = 0.1
        Me.Close()
    End Sub

    Private Sub convert_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Runs both on a user selection and on every index that Timer1_Tick sets, and the tick depends
    ''' on it to load the image for the next save.
    ''' </summary>
    Private Sub checkedListBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles checkedListBox1.SelectedIndexChanged
        ' Shows a one-based position, so index 0 reads as 1; with no selection, index -1 reads as
        ' 0.
        converting.lblcurrent.Text = checkedListBox1.SelectedIndex + 1

        ' Selecting the same item object in Form1.lstimagetitle makes Form1 the source of the
        ' image for this item.
        Form1.lstimagetitle.SelectedItem = checkedListBox1.SelectedItem
        ' Reads Form1.pic1.Image right after the selection is handed over, so pic1 holds what
        ' Form1 shows at that moment.
        pic1.Image = Form1.pic1.Image
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Only an OK result changes the folder; cancelling keeps the previous TextBox1 path.
        If openfolder.ShowDialog = Windows.Forms.DialogResult.OK Then
            TextBox1.Text = openfolder.SelectedPath
            ' TextBox1_TextChanged also copies this path into options, so this assignment sets the
            ' same value a second time.
            options.TextBox1.Text = openfolder.SelectedPath
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The conversion itself runs in the first Timer1 tick, after this handler returns, so
        ' converting is already on screen when the batch starts.
        converting.Show()
        Timer1.Start()


    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' With an empty list nothing is saved and Timer1 keeps running, so every later tick leaves
        ' here until items exist.
        If checkedListBox1.Items.Count <= 0 Then
            Exit Sub
        End If

        ' JPEG and JPG both map to ImageFormat.Jpeg; only Label3.Text decides the extension
        ' written into the file name.
        Dim OPformatPNG As System.Drawing.Imaging.ImageFormat = Imaging.ImageFormat.Png
        Dim OPformatJPEG As System.Drawing.Imaging.ImageFormat = Imaging.ImageFormat.Jpeg
        Dim OPformatJPG As System.Drawing.Imaging.ImageFormat = Imaging.ImageFormat.Jpeg
        Dim OPformatGIF As System.Drawing.Imaging.ImageFormat = Imaging.ImageFormat.Gif
        Dim OPformatBMP As System.Drawing.Imaging.ImageFormat = Imaging.ImageFormat.Bmp
        Dim OPformatWMF As System.Drawing.Imaging.ImageFormat = Imaging.ImageFormat.Wmf
        Dim OPformatEMF As System.Drawing.Imaging.ImageFormat = Imaging.ImageFormat.Emf
        Dim OPformatICO As System.Drawing.Imaging.ImageFormat = Imaging.ImageFormat.Icon

        ' Each branch saves pic1.Image as TextBox1.Text & the path separator & base name & Label3.Text. The base
        ' name comes from Form1.lstimagelocation's current selection. For example, folder C:\out,
        ' item C:\pics\cat.png and Label3 ".png" give C:\out\cat.png.
        If lblfileextension.Text = "PNG" Then
            ' Setting index 0 fires the SelectedIndexChanged handler, which loads the first item's
            ' image before the first save; each later branch repeats this pattern with its own
            ' format.
            checkedListBox1.SelectedIndex = 0
            pic1.Image.Save(TextBox1.Text & IO.Path.DirectorySeparatorChar & System.IO.Path.GetFileNameWithoutExtension(Form1.lstimagelocation.SelectedItem.ToString) & Label3.Text, OPformatPNG)

            ' The first item is saved before the loop, then each pass advances one index and
            ' saves, stopping once the last index is reached. For 3 items: save at 0, advance to 1
            ' and save, advance to 2 and save, giving 3 files; a single item gives one save and no
            ' pass.
            Do Until checkedListBox1.SelectedIndex = checkedListBox1.Items.Count - 1
                converting.lblcurrent.Text = checkedListBox1.SelectedIndex + 1
                checkedListBox1.SelectedIndex = checkedListBox1.SelectedIndex + 1

                ' The base name comes from Form1.lstimagelocation, not from checkedListBox1, so
                ' that list's selection has to follow the image for each file to get its own name;
                ' items with equal base names land on the same path.
                pic1.Image.Save(TextBox1.Text & IO.Path.DirectorySeparatorChar & System.IO.Path.GetFileNameWithoutExtension(Form1.lstimagelocation.SelectedItem.ToString) & Label3.Text, OPformatPNG)
            Loop
            ' The timer is stopped only inside a branch whose format text matched; with no match
            ' no file is saved, yet the rest of the tick still runs.
            Timer1.Stop()
        End If
        If lblfileextension.Text = "JPEG" Then
            checkedListBox1.SelectedIndex = 0
            pic1.Image.Save(TextBox1.Text & IO.Path.DirectorySeparatorChar & System.IO.Path.GetFileNameWithoutExtension(Form1.lstimagelocation.SelectedItem.ToString) & Label3.Text, OPformatJPEG)

            Do Until checkedListBox1.SelectedIndex = checkedListBox1.Items.Count - 1
                converting.lblcurrent.Text = checkedListBox1.SelectedIndex + 1
                checkedListBox1.SelectedIndex = checkedListBox1.SelectedIndex + 1
                pic1.Image.Save(TextBox1.Text & IO.Path.DirectorySeparatorChar & System.IO.Path.GetFileNameWithoutExtension(Form1.lstimagelocation.SelectedItem.ToString) & Label3.Text, OPformatJPEG)
            Loop
            Timer1.Stop()
        End If
        If lblfileextension.Text = "JPG" Then
            checkedListBox1.SelectedIndex = 0
            pic1.Image.Save(TextBox1.Text & IO.Path.DirectorySeparatorChar & System.IO.Path.GetFileNameWithoutExtension(Form1.lstimagelocation.SelectedItem.ToString) & Label3.Text, OPformatJPG)

            Do Until checkedListBox1.SelectedIndex = checkedListBox1.Items.Count - 1
                converting.lblcurrent.Text = checkedListBox1.SelectedIndex + 1
                checkedListBox1.SelectedIndex = checkedListBox1.SelectedIndex + 1
                pic1.Image.Save(TextBox1.Text & IO.Path.DirectorySeparatorChar & System.IO.Path.GetFileNameWithoutExtension(Form1.lstimagelocation.SelectedItem.ToString) & Label3.Text, OPformatJPG)
            Loop
            Timer1.Stop()
        End If
        If lblfileextension.Text = "GIF" Then
            checkedListBox1.SelectedIndex = 0
            pic1.Image.Save(TextBox1.Text & IO.Path.DirectorySeparatorChar & System.IO.Path.GetFileNameWithoutExtension(Form1.lstimagelocation.SelectedItem.ToString) & Label3.Text, OPformatGIF)

            Do Until checkedListBox1.SelectedIndex = checkedListBox1.Items.Count - 1
                converting.lblcurrent.Text = checkedListBox1.SelectedIndex + 1
                checkedListBox1.SelectedIndex = checkedListBox1.SelectedIndex + 1
                pic1.Image.Save(TextBox1.Text & IO.Path.DirectorySeparatorChar & System.IO.Path.GetFileNameWithoutExtension(Form1.lstimagelocation.SelectedItem.ToString) & Label3.Text, OPformatGIF)
            Loop
            Timer1.Stop()

        End If
        If lblfileextension.Text = "BMP" Then
            checkedListBox1.SelectedIndex = 0
            pic1.Image.Save(TextBox1.Text & IO.Path.DirectorySeparatorChar & System.IO.Path.GetFileNameWithoutExtension(Form1.lstimagelocation.SelectedItem.ToString) & Label3.Text, OPformatBMP)

            Do Until checkedListBox1.SelectedIndex = checkedListBox1.Items.Count - 1
                converting.lblcurrent.Text = checkedListBox1.SelectedIndex + 1
                checkedListBox1.SelectedIndex = checkedListBox1.SelectedIndex + 1
                pic1.Image.Save(TextBox1.Text & IO.Path.DirectorySeparatorChar & System.IO.Path.GetFileNameWithoutExtension(Form1.lstimagelocation.SelectedItem.ToString) & Label3.Text, OPformatBMP)
            Loop
            Timer1.Stop()
        End If
        If lblfileextension.Text = "EMF" Then
            checkedListBox1.SelectedIndex = 0
            pic1.Image.Save(TextBox1.Text & IO.Path.DirectorySeparatorChar & System.IO.Path.GetFileNameWithoutExtension(Form1.lstimagelocation.SelectedItem.ToString) & Label3.Text, OPformatEMF)

            Do Until checkedListBox1.SelectedIndex = checkedListBox1.Items.Count - 1
                converting.lblcurrent.Text = checkedListBox1.SelectedIndex + 1
                checkedListBox1.SelectedIndex = checkedListBox1.SelectedIndex + 1
                pic1.Image.Save(TextBox1.Text & IO.Path.DirectorySeparatorChar & System.IO.Path.GetFileNameWithoutExtension(Form1.lstimagelocation.SelectedItem.ToString) & Label3.Text, OPformatEMF)
            Loop
            Timer1.Stop()
        End If
        If lblfileextension.Text = "WMF" Then
            checkedListBox1.SelectedIndex = 0
            pic1.Image.Save(TextBox1.Text & IO.Path.DirectorySeparatorChar & System.IO.Path.GetFileNameWithoutExtension(Form1.lstimagelocation.SelectedItem.ToString) & Label3.Text, OPformatWMF)

            Do Until checkedListBox1.SelectedIndex = checkedListBox1.Items.Count - 1
                converting.lblcurrent.Text = checkedListBox1.SelectedIndex + 1
                checkedListBox1.SelectedIndex = checkedListBox1.SelectedIndex + 1
                pic1.Image.Save(TextBox1.Text & IO.Path.DirectorySeparatorChar & System.IO.Path.GetFileNameWithoutExtension(Form1.lstimagelocation.SelectedItem.ToString) & Label3.Text, OPformatWMF)
            Loop
            Timer1.Stop()
        End If
        If lblfileextension.Text = "ICO" Then
            checkedListBox1.SelectedIndex = 0
            pic1.Image.Save(TextBox1.Text & IO.Path.DirectorySeparatorChar & System.IO.Path.GetFileNameWithoutExtension(Form1.lstimagelocation.SelectedItem.ToString) & Label3.Text, OPformatBMP)

            Do Until checkedListBox1.SelectedIndex = checkedListBox1.Items.Count - 1
                converting.lblcurrent.Text = checkedListBox1.SelectedIndex + 1
                checkedListBox1.SelectedIndex = checkedListBox1.SelectedIndex + 1
                pic1.Image.Save(TextBox1.Text & IO.Path.DirectorySeparatorChar & System.IO.Path.GetFileNameWithoutExtension(Form1.lstimagelocation.SelectedItem.ToString) & Label3.Text, OPformatBMP)
            Loop
            Timer1.Stop()
        End If
        ' Reached whether or not a branch ran, so the completion prompt appears on every tick that
        ' passes the empty-list check.
        converting.Hide()
        ' YesNo gives two outcomes and both close the form; only Yes opens the folder first.
        Dim result As MsgBoxResult = MsgBox("Conversion is complete, do you want to open the location where they are stored", MsgBoxStyle.YesNo)

        If result = MsgBoxResult.Yes Then
            ' Passing a folder path to Process.Start lets the shell open that folder; the path is
            ' taken from TextBox1.Text exactly as it stands.
            System.Diagnostics.Process.Start(TextBox1.Text)
            Me.Opacity = 0.8
            Me.Opacity = 0.7
            Me.Opacity = 0.6
            Me.Opacity = 0.5
            Me.Opacity = 0.4
            Me.Opacity = 0.3
            Me.Opacity = 0.2
            Me.Opacity = 0.1
            Me.Close()
        Else
            Me.Opacity = 0.8
            Me.Opacity = 0.7
            Me.Opacity = 0.6
            Me.Opacity = 0.5
            Me.Opacity = 0.4
            Me.Opacity = 0.3
            Me.Opacity = 0.2
            Me.Opacity = 0.1
            Me.Close()
        End If
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Keeps options.TextBox1 equal to this box for typed edits as well as folder picks, so
        ' both forms share one output path.
        options.TextBox1.Text = Me.TextBox1.Text
    End Sub
End Class
