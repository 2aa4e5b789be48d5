' Runs a webcam motion alarm on a Windows form using the Video for Windows capture window.
' Starting the camera creates a preview window inside PictureBox1 and connects it to the chosen
' driver; arming the watch stores a reference frame and starts Timer1. Each tick copies the live
' frame through the clipboard and samples its red channel against that reference. Enough changed
' samples fire the alerts: speech, an optional sound file, an optional JPEG and an optional modem
' dial on SerialPort1. The port, phone number, sound file and picture folder persist through
' GetSetting and SaveSetting under "TSecCam".
Imports System.Drawing.Imaging
Imports System.Speech.Synthesis
Public Class SecurityCam
    Dim Origpic As Bitmap
    ''' <summary>
    ''' Arms a single modem dial; it is set from HuraCheckBox3 when the watch is armed and cleared
    ''' on the first alarm, so each arming dials at most once.
    ''' </summary>
    Dim dialer As Boolean

    Private Sub SecurityCam_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
        End If

        Call LoadDeviceList()
        For Each com In My.Computer.Ports.SerialPortNames
            HuraComboBox2.Items.Add(com)
        Next

        If HuraComboBox2.Items.Count > 0 Then
            ' A saved port is restored only if it is still listed; otherwise the first port is
            ' used. Setting the selection raises SelectedIndexChanged, which saves the port and
            ' assigns it to SerialPort1.
            If HuraComboBox2.Items.Contains(GetSetting("TSecCam", "Settings", "COM", "")) Then

                HuraComboBox2.SelectedItem = (GetSetting("TSecCam", "Settings", "COM", ""))
            Else
                HuraComboBox2.SelectedIndex = 0
            End If
        End If
        HuraComboBox2.DropDownStyle = ComboBoxStyle.DropDownList

        TextBox1.Text = (GetSetting("TSecCam", "Settings", "Phoneno", ""))

        ' Saved paths are restored only when the file or folder still exists, so the dialogs never
        ' start from a missing location.
        If My.Computer.FileSystem.FileExists(GetSetting("TSecCam", "Settings", "AlertPath", "")) Then
            OpenFileDialog1.FileName = (GetSetting("TSecCam", "Settings", "AlertPath", ""))
        End If
        If My.Computer.FileSystem.DirectoryExists(GetSetting("TSecCam", "Settings", "PicPath", "")) Then
            FolderBrowserDialog1.SelectedPath = (GetSetting("TSecCam", "Settings", "PicPath", ""))
        End If
    End Sub

    Private Sub LoadDeviceList()
        ' The driver call fills these pre-sized 100-character buffers in place; Trim strips the
        ' unused padding afterwards.
        Dim strName As String = Space(100)
        Dim strVer As String = Space(100)
        Dim bRet As Boolean
        Dim i As Integer = 0

        ComboBox1.Items.Clear()

        ' Get the name of any video capture devices.

        Do
            ' Indices are probed from 0 upward and the loop stops at the first index with no
            ' driver.
            bRet = capGetDriverDescriptionA(i, strName, 100, strVer, 100)

            ' If there's a driver at this index, add it to the combo box.

            If bRet = True Then
                ComboBox1.Items.Add(strName.Trim)
            End If

            i += 1
        Loop Until bRet = False

        ' If there are any entries in the device list, select the first one.

        If ComboBox1.Items.Count > 0 Then
            ComboBox1.SelectedIndex = 0
        Else
            MsgBox("No device is found.", MsgBoxStyle.Exclamation)
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The button caption doubles as the camera's on/off state, and the form's closing handler
        ' reads it the same way.
        If Button1.Text = "Start the Camera" Then

            'Call the OpenPreviewWindow

            Try

                iDevice = ComboBox1.SelectedIndex

                OpenPreviewWindow()
                ComboBox1.Enabled = False


                Button3.Enabled = True
                Button1.Text = "Stop the Camera"

            Catch ex As Exception
                MsgBox("Error: " + ex.Message)
            End Try


        Else

            Try
                ' Disarms the watch first, so no tick reads a frame from a capture window that is
                ' about to be destroyed.
                If Timer1.Enabled Then Button3.PerformClick()
                Button3.Enabled = False

                'Call the ClosePreviewWindow!
                ClosePreviewWindow()

                ComboBox1.Enabled = True

                Button1.Text = "Start the Camera"
            Catch ex As Exception
                MsgBox("Error: " + ex.Message)
            End Try

        End If
    End Sub

    Private Sub OpenPreviewWindow()

        Dim strProgID As String = CStr(iDevice)

        ' The window is created at 640x480 as a child of PictureBox1, then resized to the picture
        ' box once the driver connects.
        hHwnd = capCreateCaptureWindowA(strProgID,
                        WS_VISIBLE Or WS_CHILD,
                        0, 0, 640, 480,
                        PictureBox1.Handle.ToInt32, 0)
        If SendMessage(hHwnd, WM_CAP_DRIVER_CONNECT, iDevice, 0) Then

            'Set the preview scale
            SendMessage(hHwnd, WM_CAP_SET_SCALE, True, 0)

            'Set the preview rate
            SendMessage(hHwnd, WM_CAP_SET_PREVIEWRATE, &H42, 0)

            'Enable the preview.
            SendMessage(hHwnd, WM_CAP_SET_PREVIEW, True, 0)

            'Set the preview size
            SetWindowPos(hHwnd, 1, 0, 0, Me.PictureBox1.Width, Me.PictureBox1.Height, 6)

        Else
            'Error connecting to device close window and report it to the caller
            DestroyWindow(hHwnd)
            Throw New Exception("The camera could not be connected.")

        End If

    End Sub

    Private Sub ClosePreviewWindow()

        'Disconnect from device
        SendMessage(hHwnd, WM_CAP_DRIVER_DISCONNECT, iDevice, 0)
        'close window
        DestroyWindow(hHwnd)

    End Sub

    Private Sub SecurityCam_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If Button1.Text = "Stop the Camera" Then
            ClosePreviewWindow()
        End If
    End Sub

    ''' <summary>
    ''' Asks the capture window to copy its current frame to the clipboard and reads it back as a
    ''' Bitmap, returning Nothing when no bitmap is there.
    ''' </summary>
    Private Function imgcap() As Bitmap
        Dim bmp As Bitmap
        SendMessage(hHwnd, WM_CAP_EDIT_COPY, 0, 0)
        Dim d As IDataObject = Clipboard.GetDataObject()
        If d.GetDataPresent(GetType(System.Drawing.Bitmap)) Then
            bmp = d.GetData(GetType(System.Drawing.Bitmap))
        End If
        Return bmp
    End Function

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Dim curpic As Bitmap = imgcap()
        ' A tick whose copy brought no frame is skipped. If arming got none, the first frame that
        ' comes becomes the reference.
        If curpic Is Nothing Then Exit Sub
        If Origpic Is Nothing Then
            Origpic = curpic
            Exit Sub
        End If
        Dim diffcount As Integer = 0
        ' Samples a grid every 30 pixels in both directions; a 640x480 frame gives 22 × 16 = 352
        ' samples. A sample counts when its red value differs from the reference by more than 5
        ' percent, so 100 against 200 (ratio 0.5) counts but 97 against 100 (ratio 0.97) does not.
        For x As Integer = 0 To Origpic.Width - 1 Step 30
            For y As Integer = 0 To Origpic.Height - 1 Step 30
                If (curpic.GetPixel(x, y).R / Origpic.GetPixel(x, y).R > 1.05) Or (curpic.GetPixel(x, y).R / Origpic.GetPixel(x, y).R < 0.95) Then
                    diffcount = diffcount + 1
                End If
            Next
        Next
        ' More than 100 changed samples counts as movement; on a 640x480 frame that is over about
        ' 28 percent of the 352 samples.
        If diffcount > 100 Then 'movement detected


            ' Alert failures are swallowed so that the picture save and the dial below still run.
            Try 'speak message
                Dim Synthesizer As SpeechSynthesizer = New SpeechSynthesizer
                Synthesizer.SpeakAsync("Movement has Been Detected!,I repeat movement has been detected!")
                If HuraCheckBox1.Checked Then 'play sound file
                    My.Computer.Audio.Play(OpenFileDialog1.FileName)
                End If
            Catch

            End Try

            Try ' save pic
                ' Now.Ticks gives each saved picture a distinct, time-ordered name in the chosen
                ' folder.
                If HuraCheckBox2.Checked Then curpic.Save(FolderBrowserDialog1.SelectedPath & "\" & Now.Ticks & ".jpg", Imaging.ImageFormat.Jpeg)
            Catch

            End Try

            If dialer Then
                dialer = False
                Try ' send dial command to serial port with Your Number
                    SerialPort1.Open()
                    ' ATD followed by the number and a carriage return is the Hayes command for a
                    ' modem to dial.
                    SerialPort1.WriteLine("ATD" & TextBox1.Text & vbCr)


                Catch ex As Exception
                    MsgBox("Error: " + ex.Message)
                End Try
            End If
        End If
        ' Each tick copies a new bitmap from the clipboard, so it is released once compared.
        curpic.Dispose()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Call LoadDeviceList()
    End Sub

    Private Sub SerialPort1_DataReceived(sender As Object, e As IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        ' Redials when the modem reports BUSY and HuraCheckBox4 is checked. The port stays open
        ' after the first dial until the watch is disarmed.
        If SerialPort1.ReadExisting.Contains("BUSY") And HuraCheckBox4.Checked Then
            SerialPort1.WriteLine("ATD" & TextBox1.Text & vbCr)
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' "Enable Security Camera" contains "En" but "Disable Security Camera" does not, because
        ' Contains is case-sensitive; the caption therefore tells which action to take.
        If Button3.Text.Contains("En") Then
            dialer = HuraCheckBox3.Checked
            ' The reference frame is taken once, when the watch is armed (or at the first tick that
            ' gets a frame, if this copy brought none). Every tick compares against it, not against
            ' the previous frame, so a lasting change keeps triggering the alarm each second.
            Origpic = imgcap()
            Timer1.Start()
            Button3.Text = "Disable Security Camera"
        Else
            Timer1.Stop()
            Try
                ' Releasing the reference frame here means the next arming always takes a new one.
                Origpic.Dispose()
                Origpic = Nothing
            Catch ex As Exception
                MsgBox("Error: " + ex.Message)
            End Try

            If SerialPort1.IsOpen Then SerialPort1.Close()
            Button3.Text = "Enable Security Camera"
        End If

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            SaveSetting("TSecCam", "Settings", "AlertPath", OpenFileDialog1.FileName)
        End If
        ' The label is updated even when the dialog is cancelled, showing whichever file is
        ' currently selected.
        LinkLabel1.Text = "Select Sound ✓ [ " & OpenFileDialog1.SafeFileName & " ]"
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            SaveSetting("TSecCam", "Settings", "PicPath", FolderBrowserDialog1.SelectedPath)
        End If
        LinkLabel2.Text = "Select place to save the Picture ✓"
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        SaveSetting("TSecCam", "Settings", "Phoneno", TextBox1.Text)
    End Sub

    Private Sub HuraComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles HuraComboBox2.SelectedIndexChanged
        SaveSetting("TSecCam", "Settings", "COM", HuraComboBox2.Text)
        ' SerialPort1 uses the name given here when it is next opened.
        SerialPort1.PortName = HuraComboBox2.Text
    End Sub

    Private Sub HuraButton4_Click(sender As Object, e As EventArgs) Handles HuraButton4.Click
        Me.Close()
    End Sub

    Private Sub HuraButton3_Click(sender As Object, e As EventArgs) Handles HuraButton3.Click
        Me.WindowState = FormWindowState.Minimized
        Me.ShowInTaskbar = True
    End Sub
End Class
