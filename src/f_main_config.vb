''' <summary>
''' Shows the live config as twelve numbered rows of URI, key, image and description text boxes, and
''' keeps those boxes and the live config in step. Loading fills the boxes with live_config_to_GUI,
''' then sets Loaded, and only after that do edits flow back through GUI_to_Live_Config. The menu
''' saves and opens config files, regenerates the default CSV, shows the video form in borderless or
''' windowed mode, and opens the about and help forms. Each row's test button passes that row's URI
''' text to URI_CALLER.Navigate, and two check boxes set how the video form sizes its image.
''' </summary>
Public Class f_main_config
    Private Sub f_main_config_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The title is set before the file is checked, so it names current_config even when that
        ' file is about to be generated.
        Me.Text = "Config: " & current_config
        ' When no file exists at current_config, a default CSV is generated first, and only then
        ' does Loadfile run.
        If Not My.Computer.FileSystem.FileExists(current_config) Then
            Create_Default_CSV()
        End If
        Loadfile(current_config)
        live_config_to_GUI()
        ' Only the open dialog gets a starting folder, the application directory; the save dialog
        ' keeps its own default.
        OpenFileDialog1.InitialDirectory = My.Application.Info.DirectoryPath
        ' Set last on purpose: filling the boxes raises FormText_Changed for every box, and Loaded
        ' stays False until now, so those events do not copy a half-filled form back into the live
        ' config.
        Loaded = True
    End Sub

    Private Sub test1_Click(sender As Object, e As EventArgs) Handles test1.Click
        ' Uses the text as currently typed, so unsaved edits are tested too.
        URI_CALLER.Navigate(URI1.Text)
    End Sub

    Private Sub test2_Click(sender As Object, e As EventArgs) Handles test2.Click
        URI_CALLER.Navigate(URI2.Text)
    End Sub

    Private Sub test3_Click(sender As Object, e As EventArgs) Handles test3.Click
        URI_CALLER.Navigate(URI3.Text)
    End Sub

    Private Sub test4_Click(sender As Object, e As EventArgs) Handles test4.Click
        URI_CALLER.Navigate(URI4.Text)
    End Sub

    Private Sub test5_Click(sender As Object, e As EventArgs) Handles test5.Click
        URI_CALLER.Navigate(URI5.Text)
    End Sub

    Private Sub test6_Click(sender As Object, e As EventArgs) Handles test6.Click
        URI_CALLER.Navigate(URI6.Text)
    End Sub

    Private Sub test7_Click(sender As Object, e As EventArgs) Handles test7.Click
        URI_CALLER.Navigate(URI7.Text)
    End Sub

    Private Sub test8_Click(sender As Object, e As EventArgs) Handles test8.Click
        URI_CALLER.Navigate(URI8.Text)
    End Sub

    Private Sub test9_Click(sender As Object, e As EventArgs) Handles test9.Click
        URI_CALLER.Navigate(URI9.Text)
    End Sub

    Private Sub test10_Click(sender As Object, e As EventArgs) Handles test10.Click
        URI_CALLER.Navigate(URI10.Text)
    End Sub

    Private Sub test11_Click(sender As Object, e As EventArgs) Handles test11.Click
        URI_CALLER.Navigate(URI11.Text)
    End Sub

    Private Sub test12_Click(sender As Object, e As EventArgs) Handles test12.Click
        URI_CALLER.Navigate(URI12.Text)
    End Sub

    Private Sub SaveToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveToolStripMenuItem.Click
        Try
            If SaveFileDialog1.ShowDialog = DialogResult.OK Then
                ' savefile reports failure by returning False, which is logged rather than shown.
                ' Unlike Open, a successful save leaves current_config and the title unchanged.
                If savefile(SaveFileDialog1.FileName) Then
                    MsgBox("Success!" & vbCrLf & SaveFileDialog1.FileName & vbCrLf & "Saved", Title:="Config Saved")
                Else
                    Log("Could not save " & SaveFileDialog1.FileName)
                End If
            End If
        Catch ex As Exception
            ' Exceptions from the dialog or the save are logged, not shown to the user.
            Log(ex.Message)
        End Try
    End Sub

    Private Sub OpenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenToolStripMenuItem.Click
        Try
            If OpenFileDialog1.ShowDialog = DialogResult.OK Then
                Dim file As String = OpenFileDialog1.FileName
                ' If the load fails, current_config and the title keep the old file and no success
                ' message is shown, but the form is still refreshed from the live config.
                If Loadfile(file) Then
                    current_config = file
                    Me.Text = "Config: " & current_config
                    MsgBox("Success!" & vbCrLf & current_config & vbCrLf & "Set as current config", Title:="Config Loaded")
                End If
                live_config_to_GUI()
            End If
        Catch ex As Exception
            Log(ex.Message)
        End Try
    End Sub

    Private Sub RestoreDefaultConfigToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RestoreDefaultConfigToolStripMenuItem.Click
        If MsgBox("Are you sure you want to replace the default config file with the automatically generated default?", MsgBoxStyle.YesNo, Title:="Sure?") = MsgBoxResult.Yes Then
            ' Runs only after the user answers Yes; the form is not reloaded here.
            Create_Default_CSV()
        End If
    End Sub

    Private Sub StartInFullscreenModeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StartInFullscreenModeToolStripMenuItem.Click
        ' Borderless, maximized and off the taskbar gives a full-screen video window; setting
        ' Visible shows the form.
        f_video.FormBorderStyle = FormBorderStyle.None
        f_video.WindowState = FormWindowState.Maximized
        f_video.ShowInTaskbar = False
        f_video.Visible = True
    End Sub

    Private Sub StartInHideableModeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StartInHideableModeToolStripMenuItem.Click
        ' Windowed mode keeps a resizable tool-window border and a taskbar button, so the video
        ' form can be found again after it is hidden behind others.
        f_video.FormBorderStyle = FormBorderStyle.SizableToolWindow
        f_video.WindowState = FormWindowState.Normal
        f_video.ShowInTaskbar = True
        f_video.Visible = True
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub

    Private Sub SmallWindowModeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SmallWindowModeToolStripMenuItem.Click
        ' Compact layout narrows the URI, image and description boxes to 100 pixels. The key boxes
        ' keep their size and position.
        URI1.Width = 100
        URI2.Width = 100
        URI3.Width = 100
        URI4.Width = 100
        URI5.Width = 100
        URI6.Width = 100
        URI7.Width = 100
        URI8.Width = 100
        URI9.Width = 100
        URI10.Width = 100
        URI11.Width = 100
        URI12.Width = 100
        Image1.Width = 100
        image2.Width = 100
        image3.Width = 100
        image4.Width = 100
        image5.Width = 100
        image6.Width = 100
        image7.Width = 100
        image8.Width = 100
        image9.Width = 100
        image10.Width = 100
        image11.Width = 100
        image12.Width = 100

        Description1.Width = 100
        Description2.Width = 100
        Description3.Width = 100
        Description4.Width = 100
        Description5.Width = 100
        Description6.Width = 100
        Description7.Width = 100
        Description8.Width = 100
        Description9.Width = 100
        Description10.Width = 100
        Description11.Width = 100
        Description12.Width = 100

        ' With the new left edges, the URI column spans 225 to 325 and the image column 335 to
        ' 435, which fits the 460-pixel form width set below. Description boxes are narrowed but
        ' not moved.
        URI1.Left = 225
        URI2.Left = 225
        URI3.Left = 225
        URI4.Left = 225
        URI5.Left = 225
        URI6.Left = 225
        URI7.Left = 225
        URI8.Left = 225
        URI9.Left = 225
        URI10.Left = 225
        URI11.Left = 225
        URI12.Left = 225

        Image1.Left = 335
        image2.Left = 335
        image3.Left = 335
        image4.Left = 335
        image5.Left = 335
        image6.Left = 335
        image7.Left = 335
        image8.Left = 335
        image9.Left = 335
        image10.Left = 335
        image11.Left = 335
        image12.Left = 335

        ' The column headings move to the same left edges as their columns.
        ImageLabel.Left = 335
        URILabel.Left = 225

        Me.Width = 460

        LiveLog.Width = 420


    End Sub

    ''' <summary>
    ''' One handler serves all 48 row boxes, so any edit in any row runs the whole body. Assigning a
    ''' key box's Text can raise this event again from inside itself.
    ''' </summary>
    Private Sub FormText_Changed(sender As Object, e As EventArgs) Handles URI12.TextChanged, URI11.TextChanged, URI10.TextChanged, URI9.TextChanged, URI8.TextChanged, URI7.TextChanged, URI6.TextChanged, URI5.TextChanged, URI4.TextChanged, URI3.TextChanged, URI2.TextChanged, URI1.TextChanged, key9.TextChanged, key8.TextChanged, key7.TextChanged, key6.TextChanged, key5.TextChanged, key4.TextChanged, key12.TextChanged, key11.TextChanged, key10.TextChanged, Key3.TextChanged, Key2.TextChanged, Key1.TextChanged, image9.TextChanged, image8.TextChanged, image7.TextChanged, image6.TextChanged, image5.TextChanged, image4.TextChanged, image12.TextChanged, image11.TextChanged, image10.TextChanged, image3.TextChanged, image2.TextChanged, Image1.TextChanged, Description9.TextChanged, Description8.TextChanged, Description7.TextChanged, Description6.TextChanged, Description5.TextChanged, Description4.TextChanged, Description12.TextChanged, Description11.TextChanged, Description10.TextChanged, Description3.TextChanged, Description2.TextChanged, Description1.TextChanged
        ' Every key box is upper-cased on each change, not only the one edited; for example,
        ' typing "a" into Key1 leaves "A".
        Key1.Text = UCase(Key1.Text)
        Key2.Text = UCase(Key2.Text)
        Key3.Text = UCase(Key3.Text)
        key4.Text = UCase(key4.Text)
        key5.Text = UCase(key5.Text)
        key6.Text = UCase(key6.Text)
        key7.Text = UCase(key7.Text)
        key8.Text = UCase(key8.Text)
        key9.Text = UCase(key9.Text)
        key10.Text = UCase(key10.Text)
        key11.Text = UCase(key11.Text)
        key12.Text = UCase(key12.Text)
        ' Before loading finishes this does nothing. After that, every keystroke copies the whole
        ' form into the live config, so there is no separate apply step.
        If Loaded Then
            GUI_to_Live_Config()
        End If
    End Sub

    Private Sub MenuStrip1_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked

    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        ' Opens the about form.
        f_about.Visible = True
    End Sub

    Private Sub HowToUseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HowToUseToolStripMenuItem.Click
        ' Opens the help form.
        f_help.Visible = True
    End Sub

    Private Sub stretch_CheckedChanged(sender As Object, e As EventArgs) Handles stretch.CheckedChanged
        ' Each of the two check-box handlers runs the same test, so the image mode follows
        ' whichever box is checked, whichever one changed. If both are checked, CenterImage wins
        ' because it is set second. If neither is checked, the mode stays as it was.
        If stretch.Checked Then
            ' StretchImage scales the picture to fill the box and ignores its aspect ratio.
            f_video.Image.SizeMode = PictureBoxSizeMode.StretchImage
        End If

        If nostretch.Checked Then
            ' CenterImage shows the picture at its own size, centred, clipping any part larger
            ' than the box.
            f_video.Image.SizeMode = PictureBoxSizeMode.CenterImage
        End If
    End Sub


    Private Sub nostretch_CheckedChanged(sender As Object, e As EventArgs) Handles nostretch.CheckedChanged
        ' Same test as the stretch handler, so unchecking one box still reapplies the mode of the
        ' other.
        If stretch.Checked Then
            f_video.Image.SizeMode = PictureBoxSizeMode.StretchImage
        End If

        If nostretch.Checked Then
            f_video.Image.SizeMode = PictureBoxSizeMode.CenterImage
        End If
    End Sub
End Class
