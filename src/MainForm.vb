''' <summary>
''' Shows a picture the user chooses, reports its pixel size and width-to-height ratio, and names
''' the ratio when it matches 4:3 or 16:9. Loading a picture stores the ratio in PictureRatio, which
''' the Calculate button later rounds and names. The two custom inputs compute a ratio of their own
''' on every change. Both paths end in SetAspectRatioName, which writes txtAspectRatio. The custom
''' inputs react only after TimerWait, started from Load, has ticked once.
''' </summary>
Public Class MainForm

    Dim PictureRatio As String
    ''' <summary>
    ''' Stays 0 until the first TimerWait tick sets it to -1. Until then the custom value handlers
    ''' do nothing, so value changes raised while the form starts compute no result.
    ''' </summary>
    Dim starter As Integer = 0
    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TimerWait.Start()
    End Sub

    Private Sub TimerWait_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerWait.Tick
        ' Stopping the timer here makes this tick run only once.
        TimerWait.Stop()
        starter = -1
    End Sub

    Private Sub btnOpenPicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpenPicture.Click
        ' Opens the dialog in the folder of the shown picture, and uses My Pictures when that
        ' folder does not exist.
        Dim PictureFolder As String = IO.Path.GetDirectoryName(pbMain.ImageLocation)
        If My.Computer.FileSystem.DirectoryExists(PictureFolder) Then
            ofdPhoto.InitialDirectory = PictureFolder
        Else
            ofdPhoto.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyPictures
        End If
        If ofdPhoto.ShowDialog = Windows.Forms.DialogResult.OK Then
            If My.Computer.FileSystem.FileExists(ofdPhoto.FileName) Then
                ' Setting ImageLocation loads the file, and pbMain_LoadCompleted then fills in the
                ' size and ratio.
                pbMain.ImageLocation = ofdPhoto.FileName
            End If
        End If
    End Sub

    Private Sub pbMain_LoadCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs) Handles pbMain.LoadCompleted
        txtResolution.Text = pbMain.Image.Width & "x" & pbMain.Image.Height
        ' For 1920x1080 this is 1.777..., kept as text and converted back with CDec in
        ' btnCalculate_Click.
        PictureRatio = pbMain.Image.Width / pbMain.Image.Height
    End Sub

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        ' With three decimal places the control rounds the ratio, and its Text is what
        ' SetAspectRatioName matches.
        Dim RoundedRatio As New NumericUpDown
        With RoundedRatio
            .DecimalPlaces = 3
            .Value = CDec(PictureRatio)
            ' For 1920x1080 the text is 1.778 or 1,778 depending on culture, so txtAspect shows
            ' 1.778:1 and the name becomes 16:9.
            txtAspect.Text = .Text.Replace(",", ".") + ":1"
            SetAspectRatioName(.Text)
        End With
    End Sub

    Private Sub Num1Custom_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Num1Custom.ValueChanged
        If starter = -1 Then
            ' A name is found only if NumResult's Text has exactly three decimals, as 1.333 for
            ' inputs 4 and 3.
            NumResult.Value = Val(Num1Custom.Value) / Val(Num2Custom.Value)
            SetAspectRatioName(NumResult.Text)
        End If
    End Sub

    Private Sub Num2Custom_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Num2Custom.ValueChanged
        If starter = -1 Then
            ' Repeats the calculation in Num1Custom_ValueChanged, so a change to either input
            ' updates the result.
            NumResult.Value = Val(Num1Custom.Value) / Val(Num2Custom.Value)
            SetAspectRatioName(NumResult.Text)
        End If
    End Sub

    ''' <summary>
    ''' The cases use a comma as the decimal separator; text with a point is matched the same way.
    ''' 16:9 is 1.7778, shown as 1,778. Unmatched values leave txtAspectRatio empty.
    ''' </summary>
    Sub SetAspectRatioName(ByVal ratioText As String)
        Select Case ratioText.Replace(".", ",")
            Case "1,333"
                txtAspectRatio.Text = "4:3"
            Case "1,778"
                txtAspectRatio.Text = "16:9"
            Case "1,779"
                txtAspectRatio.Text = "16:9"
            Case Else
                txtAspectRatio.Text = ""
        End Select
    End Sub

    Private Sub btnTaltaNia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTaltaNia.Click
        Try
            Process.Start("http://www.youtube.com/user/SampleChannel/videos")
        Catch ex As System.ComponentModel.Win32Exception
            ' Mono 6.8 finds xdg-open for a URL but never starts it, so start it by name.
            Process.Start("xdg-open", "http://www.youtube.com/user/SampleChannel/videos")
        End Try
    End Sub
End Class
