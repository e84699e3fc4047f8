' Lets the user pick a video capture device, streams its frames into a picture box and saves a
' still as a PNG file in a chosen folder. Load restores saved settings, lists the devices, asks
' for a device through the AForge selection dialog and starts it, or closes the form if the dialog
' is cancelled. Frames arrive on the capture thread, are cloned and marshalled to the UI thread
' with BeginInvoke. The photo button alternates between restarting capture and freezing and saving
' the current picture, whose path ends up in common.gWebcamImagePath. Closing writes the folder
' and device back to the ini file and stops capture.
Imports System.Windows.Forms
Imports System.Drawing
Imports DevExpress.XtraEditors
Imports AForge
Imports AForge.Video
Imports AForge.Video.DirectShow
Namespace PA
Public Class frmXWebcam

    Dim camera As VideoCaptureDevice
    Dim bmp As Bitmap
    ''' <summary>
    ''' Temporary file path, set at the end of Load and used by the photo button as the copy source.
    ''' </summary>
    Dim sTempBMP As String

    Private Sub frmXWebcam_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        inifile.pr_save_form(Me)
        inifile.pr_ini_write(Me.Name, "photo_folder", Me.txtFolder.Text)
        inifile.pr_ini_write(Me.Name, "webcam", CStr(lst1.SelectedItem))
        ' Waiting for the capture thread to stop means no more frames are posted afterwards; the
        ' Catch also covers camera being Nothing when Load closed the form.
        Try
            camera.SignalToStop()
            camera.WaitForStop()
        Catch ex As Exception
            Me.Dispose()
        End Try
        Me.Dispose()
    End Sub

    Public Overloads Function ShowDialog(ByVal pPetNo As Integer, ByVal pPetName As String) As DialogResult
        ' Seeds the file name base, e.g. pPetName "Rex" and pPetNo 12 give "Rex_12".
        Me.txtFilename.Text = pPetName & "_" & pPetNo
        Return MyBase.ShowDialog()
    End Function

    Private Sub lst1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        camera = New VideoCaptureDevice(CStr(lst1.SelectedItem))
        AddHandler camera.NewFrame, New AForge.Video.NewFrameEventHandler(AddressOf Me.camera_NewFrame)
        camera.Start()
    End Sub

    Private Sub frmXWebcam_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Webcam"
        inifile.pr_load_form(Me)
        ' Cleared so the caller sees an empty path unless a photo is actually saved.
        common.gWebcamImagePath = ""
        Me.txtFolder.Text = common.fn_folder("photos")

        Dim vdevices As New FilterInfoCollection(FilterCategory.VideoInputDevice)
        lst1.Items.Clear()
        For Each d As FilterInfo In vdevices
            lst1.Items.Add(d.Name)
        Next

        Dim form As New VideoCaptureDeviceForm
        If form.ShowDialog() = DialogResult.OK Then
            camera = form.VideoDevice
            AddHandler camera.NewFrame, New AForge.Video.NewFrameEventHandler(AddressOf Me.camera_NewFrame)
            camera.Start()
        Else
            Me.Close()
        End If

        sTempBMP = common.fn_folder("temp") & "\webcam.bmp"
    End Sub

    ''' <summary>
    ''' Runs on the capture thread, so the frame is cloned. bmp keeps one copy, and the UI gets a
    ''' separate clone because ShowFrame disposes the image it replaces.
    ''' </summary>
    Private Sub camera_NewFrame(ByVal sender As Object, ByVal eventArgs As AForge.Video.NewFrameEventArgs)
        Dim oldBmp As Bitmap = bmp
        bmp = CType(eventArgs.Frame.Clone(), Bitmap)
        If oldBmp IsNot Nothing Then oldBmp.Dispose()
        Me.BeginInvoke(New Action(Of Bitmap)(AddressOf ShowFrame), CType(eventArgs.Frame.Clone(), Bitmap))
    End Sub

    Private Sub ShowFrame(ByVal frame As Bitmap)
        ' A frame can still arrive after the form is disposed, so its clone is freed here.
        If Me.IsDisposed Then
            frame.Dispose()
            Return
        End If
        ' The new image is assigned before the old one is disposed, so the picture box never holds
        ' a disposed image.
        Dim oldImage As Image = Me.pView.Image
        Me.pView.Image = frame
        If oldImage IsNot Nothing Then oldImage.Dispose()
    End Sub

    Private Sub btnPhoto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPhoto.Click
        Try

            ' When capture is stopped, this click restarts it. Otherwise it stops the stream and
            ' saves the frame last shown.
            If Not camera.IsRunning Then
                camera.Start()
            Else
                camera.SignalToStop()

                pView.Image.Save(sTempBMP.Replace("\", "/"), Imaging.ImageFormat.Png)
                Dim sIDx As Integer = 0
                Dim sFile As String
                ' The first name without a suffix is tried first. If Rex_12.png exists,
                ' Rex_12(1).png is tried, then Rex_12(2).png, and so on.
                Do
                    sFile = txtFolder.Text & "\" & txtFilename.Text & IIf(sIDx = 0, "", "(" & sIDx & ")") & ".png"
                    sIDx += 1
                Loop While System.IO.File.Exists(sFile)

                FileCopy(sTempBMP, sFile)
                frmXMainMDI.AlertMsg.Show(frmXMainMDI, "PetAdmin", "Photo saved to " & sFile)
                ' Shows the saved file instead of the last live frame.
                pView.Image = Image.FromFile(sFile.Replace("\", "/"))
                common.gWebcamImagePath = sFile
                Me.Cursor = Cursors.Default
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox("An error occurred trying to capture an image: " & ex.Message)
        End Try
    End Sub

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        Me.fbImages.SelectedPath = Me.txtFolder.Text
        If Me.fbImages.ShowDialog = Windows.Forms.DialogResult.OK Then
            Me.txtFolder.Text = Me.fbImages.SelectedPath
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

End Class
End Namespace
