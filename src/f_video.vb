''' <summary>
''' Full-window picture form driven by key presses. A key matching a button's key shows that
''' button's image and sends its URI to the main form's browser control. Clicking the form or the
''' picture hides it, and every visibility change resizes the picture to the form.
''' </summary>
Public Class f_video

    Public mode As String
    Private Sub F_Video_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        refreshmode()
    End Sub
    Public Sub refreshmode()
        If mode = "image" Then
            Image.Visible = True
        Else
            Image.Visible = True
        End If

    End Sub

    Private Sub F_Video_MouseClick(sender As Object, e As MouseEventArgs) Handles MyBase.MouseClick
        Me.Visible = False

    End Sub

    Private Sub F_Video_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        For Each Button As c_objects.C_Buttonconfigs In LiveConfig.Buttons
            ' Chr turns the key code into a character; the A key gives KeyValue 65, so it matches
            ' a button key of A.
            If Button.Button_KEY = Chr(e.KeyValue) Then

                Dim iLocation As String
                Try
                    If My.Computer.FileSystem.FileExists(Button.Button_ImageLocation) = True Then
                        iLocation = Button.Button_ImageLocation
                    End If
                    ' This path is checked second, so it wins when both exist. For example,
                    ' \Images\forest.jpg becomes the application directory followed by
                    ' \Images\forest.jpg.
                    Dim applicationImage As String = My.Application.Info.DirectoryPath & Button.Button_ImageLocation
                    If My.Computer.FileSystem.FileExists(applicationImage) = True Then
                        iLocation = applicationImage
                    End If

                    Image.ImageLocation = iLocation
                Catch ex As Exception
                    Log("Tried to make " & Button.Button_ImageLocation & " show but " & ex.Message)
                End Try

                Try
                    ' This sits in its own Try so the URI is still sent when the image step fails.
                    f_main_config.URI_CALLER.Navigate(Button.Button_URI)
                Catch ex As Exception
                    Log("Tried to make " & Button.Button_URI & " happen but " & ex.Message)
                End Try


            End If

        Next


    End Sub


    Private Sub Image_Click(sender As Object, e As EventArgs) Handles Image.Click
        Me.Visible = False
    End Sub
    Private Sub F_Video_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.VisibleChanged
        refreshmode()
        ' Resizing on each show keeps the picture filling the form.
        Image.Width = Me.Width
        Image.Height = Me.Height

    End Sub
    Private Sub Video_Enter(sender As Object, e As EventArgs)
        Me.Visible = False
    End Sub


End Class
