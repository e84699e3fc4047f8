' Stand-in for the AForge.Video capture library (a camera device): one stand-in camera whose frames are generated
' pictures, raised on a capture thread as a real device's frames are.
Namespace AForge.Video

    Public Class NewFrameEventArgs
        Inherits EventArgs
        Public ReadOnly Property Frame As Bitmap

        Public Sub New(ByVal oFrame As Bitmap)
            Frame = oFrame
        End Sub
    End Class

    Public Delegate Sub NewFrameEventHandler(ByVal sender As Object, ByVal eventArgs As NewFrameEventArgs)

End Namespace

Namespace AForge.Video.DirectShow

    Public Class FilterCategory
        Public Shared ReadOnly VideoInputDevice As New Guid("860BB310-5D01-11d0-BD3B-00A0C911CE86")
    End Class

    Public Class FilterInfo
        Public ReadOnly Property Name As String
        Public ReadOnly Property MonikerString As String

        Public Sub New(ByVal sName As String, ByVal sMoniker As String)
            Name = sName
            MonikerString = sMoniker
        End Sub
    End Class

    ' The devices of a category: the one stand-in camera.
    Public Class FilterInfoCollection
        Inherits System.Collections.Generic.List(Of FilterInfo)

        Public Sub New(ByVal category As Guid)
            If category = FilterCategory.VideoInputDevice Then Add(New FilterInfo(VideoCaptureDevice.StandInCamera, VideoCaptureDevice.StandInCamera))
        End Sub
    End Class

    Public Class VideoCaptureDevice
        Public Const StandInCamera As String = "Stand-in camera"
        Public Event NewFrame As AForge.Video.NewFrameEventHandler
        Public ReadOnly Property Source As String
        Private oThread As Threading.Thread
        Private bStop As Boolean

        Public Sub New(ByVal sMoniker As String)
            Source = sMoniker
        End Sub

        Public ReadOnly Property IsRunning As Boolean
            Get
                Return oThread IsNot Nothing AndAlso oThread.IsAlive
            End Get
        End Property

        Public Sub Start()
            If IsRunning Then Exit Sub
            bStop = False
            oThread = New Threading.Thread(AddressOf pr_capture) With {.IsBackground = True}
            oThread.Start()
        End Sub

        Public Sub SignalToStop()
            bStop = True
            If oThread IsNot Nothing Then oThread.Join(1000)
        End Sub

        Public Sub WaitForStop()
            If oThread IsNot Nothing Then oThread.Join()
        End Sub

        ' Generates about ten frames a second: a shaded picture with the time on it.
        Private Sub pr_capture()
            Dim iFrame As Integer
            Do Until bStop
                Using oFrame As New Bitmap(320, 240)
                    Using g As Graphics = Graphics.FromImage(oFrame)
                        Using oBrush As New Drawing2D.LinearGradientBrush(New Rectangle(0, 0, 320, 240), Color.FromArgb((iFrame * 7) Mod 256, 90, 160), Color.White, 45.0F)
                            g.FillRectangle(oBrush, 0, 0, 320, 240)
                        End Using
                        g.DrawString(Now.ToString("HH:mm:ss.f"), SystemFonts.DefaultFont, Brushes.Black, 10, 10)
                    End Using
                    RaiseEvent NewFrame(Me, New AForge.Video.NewFrameEventArgs(oFrame))
                End Using
                iFrame += 1
                Threading.Thread.Sleep(100)
            Loop
        End Sub
    End Class

    ' The device picker: lists the devices and hands on the chosen one.
    Public Class VideoCaptureDeviceForm
        Inherits Form

        Private lstDevices As New ListBox With {.Dock = DockStyle.Fill}
        Public Property VideoDevice As VideoCaptureDevice

        Public Sub New()
            Text = "Video capture device"
            Size = New Size(300, 200)
            Dim btnOK As New Button With {.Text = "OK", .Dock = DockStyle.Bottom, .DialogResult = DialogResult.OK}
            Controls.Add(lstDevices)
            Controls.Add(btnOK)
            AcceptButton = btnOK
            For Each oInfo As FilterInfo In New FilterInfoCollection(FilterCategory.VideoInputDevice)
                lstDevices.Items.Add(oInfo.Name)
            Next
            If lstDevices.Items.Count > 0 Then lstDevices.SelectedIndex = 0
        End Sub

        Protected Overrides Sub OnFormClosing(ByVal e As FormClosingEventArgs)
            If DialogResult = DialogResult.OK AndAlso lstDevices.SelectedItem IsNot Nothing Then VideoDevice = New VideoCaptureDevice(CStr(lstDevices.SelectedItem))
            MyBase.OnFormClosing(e)
        End Sub
    End Class

End Namespace
